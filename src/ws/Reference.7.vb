' Defines wrapped message contracts for eight service operations, with one request class and one
' response class for each. Each response's wrapper name is its request's wrapper name plus
' Response. Each class only holds data: the message attributes set the wrapper element, the shared
' namespace, and where each body element sits, so the layout on the wire follows the Order values.
' Each class has a parameterless constructor that leaves members at their defaults, and a full
' constructor that takes arguments in Order sequence. Each response has a single Order 0 member
' holding either a DataSet or a byte array. No class keeps shared state or runs logic beyond
' assigning fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Request for POSearchWithPOBatchRef. Because IsWrapped is true, all eleven body members are
    ''' nested inside one element named by WrapperName. The matching response class is
    ''' POSearchWithPOBatchRef1, so only the wrapper names show the pairing, not the class names.
    ''' DebuggerStepThrough makes the debugger step over these members. EditorBrowsable Advanced can
    ''' keep the type out of default completion lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchWithPOBatchRef", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class POSearchWithPOBatchRef
        
        ''' <summary>
        ''' Orders 0 through 10 fix the element sequence inside the wrapper. The full constructor
        ''' takes its parameters in that same sequence, so adding or moving a member means changing
        ''' the Order numbers and the constructor signature together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public PurchaseOrderID As Integer
        
        ''' <summary>
        ''' String members are Nothing after the parameterless constructor. The Integer, Short and
        ''' Date members always hold some value because they are value types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public Reference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public SupplierID As Integer
        
        ''' <summary>
        ''' This is a Short, unlike the Integer IDs around it, so it only holds -32768 through
        ''' 32767. Under Option Strict Off, an Integer argument passed to the full constructor
        ''' narrows implicitly: 3 is stored as 3, but 40000 throws OverflowException at the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public OrderStatusTypeID As Short
        
        ''' <summary>
        ''' Date is a value type, so FromDate and ToDate can never be Nothing. A request built with
        ''' the parameterless constructor and left unfilled carries Date.MinValue for both, and no
        ''' code here compares the two dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public ProductName As String
        
        ''' <summary>
        ''' A member named strDealerCode appears in seven of the eight request classes in this file.
        ''' ReturnRejectItemsForManagerRequest uses DealerCode instead, which gives a different
        ''' element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public PurchaseOrderBatchRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public SaleOrderRef As String
        
        ''' <summary>
        ''' Leaves every member at its type default: 0 for the Integer and Short IDs, Date.MinValue
        ''' for both dates, and Nothing for the five strings. A caller that fills fields one by one
        ''' must set each member it needs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field with the same name. The Me. prefix is required
        ''' because each parameter shadows its field; without it, each line would assign the
        ''' parameter to itself and the field would stay at its default.
        ''' </summary>
        Public Sub New(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String)
            MyBase.New
            Me.PurchaseOrderID = PurchaseOrderID
            Me.Reference = Reference
            Me.SiteID = SiteID
            Me.SupplierID = SupplierID
            Me.OrderStatusTypeID = OrderStatusTypeID
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.ProductName = ProductName
            Me.strDealerCode = strDealerCode
            Me.PurchaseOrderBatchRef = PurchaseOrderBatchRef
            Me.SaleOrderRef = SaleOrderRef
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for POSearchWithPOBatchRef. The class name ends in 1, but the wrapper name ends in
    ''' Response, and the wrapper name is what pairs it with the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchWithPOBatchRefResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class POSearchWithPOBatchRef1
        
        ''' <summary>
        ''' This is the only body element, at Order 0. It is a DataSet reference that stays Nothing
        ''' until it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public POSearchWithPOBatchRefResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataSet reference, not a copy, so later changes to that DataSet show
        ''' through this object.
        ''' </summary>
        Public Sub New(ByVal POSearchWithPOBatchRefResult As System.Data.DataSet)
            MyBase.New
            Me.POSearchWithPOBatchRefResult = POSearchWithPOBatchRefResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSaveByte. The changes go out as a byte array and the matching response
    ''' holds a DataSet. DealerReturnSaleOrderSaveWithTransaction works the other way round: it
    ''' sends a DataSet and receives bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSaveByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSaveByteRequest
        
        ''' <summary>
        ''' XmlElement with DataType base64Binary makes the XML serializer write this array as
        ''' base64 text in one element. For example, three bytes become a four-character string and
        ''' four bytes become eight characters with padding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsChangesByt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' Boolean members default to False, so a request that never sets this flag carries False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bCalculateStaffCommission As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' After this constructor, dsChangesByt and strDealerCode are Nothing, SiteID is 0 and the
        ''' flag is False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field holds the caller's array itself. If that array is changed after construction,
        ''' the request carries the changed contents.
        ''' </summary>
        Public Sub New(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChangesByt = dsChangesByt
            Me.SiteID = SiteID
            Me.bCalculateStaffCommission = bCalculateStaffCommission
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with SaleOrderSaveByteRequest through the SaleOrderSaveByte wrapper name plus the
    ''' Response suffix. Its result is a DataSet, so it has no base64 attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSaveByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSaveByteResponse
        
        ''' <summary>
        ''' The single result element at Order 0. It is Nothing unless it is set through the
        ''' constructor or assigned directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderSaveByteResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSaveByteResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSaveByteResult = SaleOrderSaveByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerReturnSaleOrderSaveWithTransaction. It has the same seven member names and
    ''' Orders as DealerReturnSaleOrderSaveWithTransactionByteRequest, except that Order 0 is a
    ''' DataSet here and a byte array there. Editing one layout does not change the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransaction", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnSaleOrderSaveWithTransactionRequest
        
        ''' <summary>
        ''' Holds a DataSet reference taken as is; this class neither copies nor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' CompleteOrder and GetInvoiceData are independent flags, and both are False after the
        ''' parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public CompleteOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public GetInvoiceData As Boolean
        
        ''' <summary>
        ''' Sits at Order 5, between the flags and the dealer code. An unset value stays 0, which
        ''' cannot be told apart from an explicit 0 because Integer has no empty state.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public WorkstationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The seven parameters follow Orders 0 through 6. The same positions hold in the byte
        ''' variant's constructor, except that the first argument is a byte array there.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.CompleteOrder = CompleteOrder
            Me.GetInvoiceData = GetInvoiceData
            Me.WorkstationID = WorkstationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerReturnSaleOrderSaveWithTransaction. The result comes back as bytes even
    ''' though the request sent a DataSet, and nothing in this class interprets those bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnSaleOrderSaveWithTransactionResponse
        
        ''' <summary>
        ''' Encoded as base64 text like every other byte array member in this file. It is Nothing
        ''' when no result has been assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnSaleOrderSaveWithTransactionResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal DealerReturnSaleOrderSaveWithTransactionResult() As Byte)
            MyBase.New
            Me.DealerReturnSaleOrderSaveWithTransactionResult = DealerReturnSaleOrderSaveWithTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte-array variant of DealerReturnSaleOrderSaveWithTransactionRequest. Orders 1 through 6
    ''' carry the same members in the same positions, so callers can switch variants by changing
    ''' only the first argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnSaleOrderSaveWithTransactionByteRequest
        
        ''' <summary>
        ''' The base64Binary data type applies only here, at Order 0. The remaining members are
        ''' plain Integer, Boolean and String elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsByteChanges() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public CompleteOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public GetInvoiceData As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public WorkstationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Orders 0 through 6. Under Option Strict Off, an argument of the
        ''' wrong type converts silently where a conversion exists; for example, an Integer passed
        ''' for CompleteOrder becomes True when it is nonzero.
        ''' </summary>
        Public Sub New(ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsByteChanges = dsByteChanges
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.CompleteOrder = CompleteOrder
            Me.GetInvoiceData = GetInvoiceData
            Me.WorkstationID = WorkstationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the byte variant. Like the DataSet variant's response, it returns a
    ''' base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnSaleOrderSaveWithTransactionByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnSaleOrderSaveWithTransactionByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerReturnSaleOrderSaveWithTransactionByteResult() As Byte)
            MyBase.New
            Me.DealerReturnSaleOrderSaveWithTransactionByteResult = DealerReturnSaleOrderSaveWithTransactionByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with twelve body members. Orders 0 through 11 match
    ''' HandsetTariffMatrixListForPivotRequest exactly, and Orders 0 through 9 also match
    ''' SaleHandsetTariffMatrixByteListWithSupplierRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleHandsetTariffMatrixByteListRequest
        
        ''' <summary>
        ''' CountryID through ManufactureID are seven Integer members at Orders 0 to 6, and each is
        ''' 0 unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ConnectionTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        ''' <summary>
        ''' bDisplayGP and sCurrencySymbol are only carried here; this class applies no formatting
        ''' with them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public bDisplayGP As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sCurrencySymbol As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Here Order 10 is bAllowNonSaleStaffCommission. The WithSupplier request puts SupplierID
        ''' at 10 and moves this flag to 11, and each layout belongs to its own wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public bAllowNonSaleStaffCommission As Boolean
        
        ''' <summary>
        ''' With no Name set on the attribute, the member name as spelled here is also its element
        ''' name, so renaming the field changes the message layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public bOverrideHansetTariffRestriction As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The twelve parameters follow Orders 0 through 11.
        ''' </summary>
        Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean)
            MyBase.New
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.NetworkID = NetworkID
            Me.ServiceProviderID = ServiceProviderID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.BusinessTypeID = BusinessTypeID
            Me.ManufactureID = ManufactureID
            Me.bDisplayGP = bDisplayGP
            Me.sCurrencySymbol = sCurrencySymbol
            Me.strDealerCode = strDealerCode
            Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
            Me.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaleHandsetTariffMatrixByteList, returning base64-encoded bytes at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleHandsetTariffMatrixByteListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleHandsetTariffMatrixByteListResult() As Byte
        
        ''' <summary>
        ''' Leaves the result array as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleHandsetTariffMatrixByteListResult() As Byte)
            MyBase.New
            Me.SaleHandsetTariffMatrixByteListResult = SaleHandsetTariffMatrixByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose Orders 0 through 11 repeat the SaleHandsetTariffMatrixByteList layout and
    ''' whose Orders 12 through 14 add two flags and EmployeeID. Code that fills the shared part can
    ''' do so the same way for both requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HandsetTariffMatrixListForPivot", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class HandsetTariffMatrixListForPivotRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ConnectionTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public bDisplayGP As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sCurrencySymbol As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public bAllowNonSaleStaffCommission As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public bOverrideHansetTariffRestriction As Boolean
        
        ''' <summary>
        ''' bIsInMatrix and bIsInHandsetTariffRestriction are both False after the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=12)>  _
        Public bIsInMatrix As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=13)>  _
        Public bIsInHandsetTariffRestriction As Boolean
        
        ''' <summary>
        ''' EmployeeID is the last element, at Order 14. It is an Integer here, as it is in the
        ''' other requests that have it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=14)>  _
        Public EmployeeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fifteen parameters follow Orders 0 through 14. The first twelve have the same
        ''' positions and types as in the SaleHandsetTariffMatrixByteListRequest constructor.
        ''' </summary>
        Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer)
            MyBase.New
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.NetworkID = NetworkID
            Me.ServiceProviderID = ServiceProviderID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.BusinessTypeID = BusinessTypeID
            Me.ManufactureID = ManufactureID
            Me.bDisplayGP = bDisplayGP
            Me.sCurrencySymbol = sCurrencySymbol
            Me.strDealerCode = strDealerCode
            Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
            Me.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
            Me.bIsInMatrix = bIsInMatrix
            Me.bIsInHandsetTariffRestriction = bIsInHandsetTariffRestriction
            Me.EmployeeID = EmployeeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for HandsetTariffMatrixListForPivot, carrying base64-encoded bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HandsetTariffMatrixListForPivotResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class HandsetTariffMatrixListForPivotResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public HandsetTariffMatrixListForPivotResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HandsetTariffMatrixListForPivotResult() As Byte)
            MyBase.New
            Me.HandsetTariffMatrixListForPivotResult = HandsetTariffMatrixListForPivotResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose Orders 0 through 9 match SaleHandsetTariffMatrixByteListRequest. At Order 10
    ''' it adds SupplierID and has no bOverrideHansetTariffRestriction member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithSupplier", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleHandsetTariffMatrixByteListWithSupplierRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ConnectionTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public bDisplayGP As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sCurrencySymbol As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' SupplierID takes Order 10, which pushes bAllowNonSaleStaffCommission to Order 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public bAllowNonSaleStaffCommission As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positions 11 and 12 are Integer then Boolean, while the
        ''' SaleHandsetTariffMatrixByteListRequest constructor has two Booleans there. Under Option
        ''' Strict Off, copying that call's arguments still compiles. For example, ending the call
        ''' with True, False stores SupplierID as -1 and bAllowNonSaleStaffCommission as False.
        ''' </summary>
        Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean)
            MyBase.New
            Me.CountryID = CountryID
            Me.SiteID = SiteID
            Me.NetworkID = NetworkID
            Me.ServiceProviderID = ServiceProviderID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.BusinessTypeID = BusinessTypeID
            Me.ManufactureID = ManufactureID
            Me.bDisplayGP = bDisplayGP
            Me.sCurrencySymbol = sCurrencySymbol
            Me.strDealerCode = strDealerCode
            Me.SupplierID = SupplierID
            Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaleHandsetTariffMatrixByteListWithSupplier, with a single base64 byte array at
    ''' Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithSupplierResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleHandsetTariffMatrixByteListWithSupplierResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleHandsetTariffMatrixByteListWithSupplierResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal SaleHandsetTariffMatrixByteListWithSupplierResult() As Byte)
            MyBase.New
            Me.SaleHandsetTariffMatrixByteListWithSupplierResult = SaleHandsetTariffMatrixByteListWithSupplierResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ReturnRejectItemsForManager, with five body members. It has no SiteID, and it
    ''' names the dealer member DealerCode rather than strDealerCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnRejectItemsForManager", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class ReturnRejectItemsForManagerRequest
        
        ''' <summary>
        ''' ChannelID and EmployeeID are Integers at Orders 0 and 1, and each is 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public SaleOrderRef As String
        
        ''' <summary>
        ''' CustomerDealerName is the last element, at Order 4. Like the other strings, it is
        ''' Nothing unless it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public CustomerDealerName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The five parameters follow Orders 0 through 4.
        ''' </summary>
        Public Sub New(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String)
            MyBase.New
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.DealerCode = DealerCode
            Me.SaleOrderRef = SaleOrderRef
            Me.CustomerDealerName = CustomerDealerName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ReturnRejectItemsForManager, whose wrapper name adds the Response suffix to the
    ''' request's wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnRejectItemsForManagerResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class ReturnRejectItemsForManagerResponse
        
        ''' <summary>
        ''' The result is a base64-encoded byte array, and nothing in this class interprets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ReturnRejectItemsForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as the result.
        ''' </summary>
        Public Sub New(ByVal ReturnRejectItemsForManagerResult() As Byte)
            MyBase.New
            Me.ReturnRejectItemsForManagerResult = ReturnRejectItemsForManagerResult
        End Sub
    End Class
End Namespace
