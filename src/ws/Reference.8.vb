' Defines wrapped WCF message contracts, in request and response pairs, for a family of sale-order
' search operations, all in one shared service namespace. Each request class carries search
' filters as body members, and their Order values fix the sequence of XML elements inside the
' wrapper element named by the class's MessageContractAttribute. Each response class carries
' exactly one result member, and its wrapper name is the request's wrapper name with Response
' appended. Every response returns a base64Binary byte array except
' SaleOrderSearchForManagerImprovedWithAddPara1, which returns a System.Data.DataSet. No class
' shares state with or calls another; a caller fills a request through its full constructor or by
' setting fields, and reads the single field of the paired response.
Namespace ws
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerByte. IsWrapped:=true makes the five body members
    ''' travel as child elements of one wrapper element with this WrapperName and WrapperNamespace,
    ''' instead of as loose siblings in the body. The wrapper name and namespace must agree with the
    ''' other side's contract for the body to be read. DebuggerStepThrough makes the debugger step
    ''' over this class's code, and EditorBrowsable Advanced hides the class from default member
    ''' lists in the editor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerByteRequest
        
        ''' <summary>
        ''' Order values 0 to 4 put the elements inside the wrapper in this sequence: iSiteID,
        ''' iOrderStatusID, ChannelID, EmployeeID, DealerCode. No Name is given, so each element
        ''' name is taken from its field name. Renaming a field or changing its Order therefore
        ''' changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' The Integer members are value types, so any filter left unset holds 0. This class cannot
        ''' tell an unset filter from one explicitly set to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' DealerCode is the only reference-typed member in this request. If the caller never sets
        ''' it, it stays Nothing, and neither constructor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves every member at its default value, 0 for each Integer and Nothing for DealerCode.
        ''' Callers can then assign the public fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors Order 0 to 4. Each parameter shadows the field of the same name,
        ''' so the Me. qualifier is what sends each value to the field rather than back to the
        ''' parameter. Example: New(3, 1, 2, 7, "D1") gives iSiteID=3, iOrderStatusID=1,
        ''' ChannelID=2, EmployeeID=7 and DealerCode="D1".
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerByteRequest; its wrapper name is the request
    ''' wrapper name plus Response. The whole result is one body member at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerByteResponse
        
        ''' <summary>
        ''' XmlElementAttribute gives the array the base64Binary data type when XmlSerializer
        ''' handles the message, so the bytes appear as one base64 text element, with every 3 bytes
        ''' becoming 4 characters. This class does not interpret the bytes; decoding them is left to
        ''' whoever reads the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerByteResult() As Byte
        
        ''' <summary>
        ''' Leaves the result as Nothing, which is not the same as an empty array of length 0. A
        ''' reader should test for Nothing before using Length.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference, not a copy, so later writes to the caller's array show
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForManagerByteResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchForManagerByteResult = SaleOrderSearchForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerByteWithType. Its first four members match
    ''' SaleOrderSearchForManagerByteRequest, then iSaleOrderTypeID is inserted at Order 4, which
    ''' moves DealerCode from Order 4 to Order 5. Because the wrapper names differ and the element
    ''' positions shift, the two request classes cannot stand in for each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithType", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerByteWithTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' New member at Order 4. Like the other Integers, it holds 0 if the caller does not set
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        ''' <summary>
        ''' DealerCode moves to Order 5 here, so it is the last element inside this wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional callers must pass iSaleOrderTypeID fifth and DealerCode sixth, which matches
        ''' Order 4 and 5. Example: New(3, 1, 2, 7, 4, "D1") sets iSaleOrderTypeID=4 and
        ''' DealerCode="D1".
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerByteWithTypeRequest. Its result member is
    ''' named after the operation plus Result and carries base64Binary bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithTypeResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerByteWithTypeResponse
        
        ''' <summary>
        ''' As in the other byte responses, base64Binary governs how the array is written in XML;
        ''' the content of the bytes is not interpreted here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerByteWithTypeResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as given. Nothing is accepted without a check.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForManagerByteWithTypeResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchForManagerByteWithTypeResult = SaleOrderSearchForManagerByteWithTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerImprovedByte. It keeps the six members of
    ''' SaleOrderSearchForManagerByteWithTypeRequest at the same Orders 0 to 5, then adds
    ''' iWithSaleOrderValue at Order 6 and sProductCode at Order 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' iWithSaleOrderValue is an Integer, not a Boolean, and this class places no range on it.
        ''' Any value, 0 included, is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        ''' <summary>
        ''' sProductCode is the last element, at Order 7. If it is unset it stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The eight parameters follow Order 0 to 7 one for one. Example: New(1, 2, 3, 4, 5, "D",
        ''' 1, "P") fills iSiteID through sProductCode with those values in turn, so
        ''' iWithSaleOrderValue=1 and sProductCode="P".
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerImprovedByteRequest, following the same
    ''' wrapper-plus-Response naming and carrying a single byte result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteResponse
        
        ''' <summary>
        ''' The byte array is the only body member, at Order 0, typed base64Binary for XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteResult() As Byte)
            MyBase.New
            ' Assigns the reference directly, so this object and the caller share one array.
            Me.SaleOrderSearchForManagerImprovedByteResult = SaleOrderSearchForManagerImprovedByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerImprovedWithAddPara. Unlike the earlier requests, the
    ''' class name equals the wrapper name with no Request suffix, and its response class is named
    ''' with a trailing 1 instead of Response. It carries the eight members of
    ''' SaleOrderSearchForManagerImprovedByteRequest at the same Orders, plus sSaleOrderRef,
    ''' sCustomerDealer and iDealerCategoryID at Orders 8 to 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddPara", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedWithAddPara
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        ''' <summary>
        ''' sSaleOrderRef and sCustomerDealer sit at Orders 8 and 9. Both are strings and stay
        ''' Nothing if the caller does not set them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        ''' <summary>
        ''' iDealerCategoryID is last, at Order 10. It also appears in
        ''' SaleOrderSearchForManagerImprovedByteAddPara2 but is absent from
        ''' SaleOrderSearchForManagerImprovedByteAddPara.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The eleven parameters mirror Order 0 to 10. After DealerCode the types run Integer,
        ''' String, String, String, Integer, so a positional call has to follow the Order sequence
        ''' exactly to put each value in the right field.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerImprovedWithAddPara. The class name ends in 1,
    ''' while the wrapper name ends in Response. It is the only response here whose result is a
    ''' System.Data.DataSet rather than a base64Binary byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddParaResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedWithAddPara1
        
        ''' <summary>
        ''' No XmlElementAttribute is applied because System.Data.DataSet implements
        ''' IXmlSerializable and writes its own schema and rows into the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given, so the caller and this object share the same
        ''' instance and see each other's changes to its tables.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForManagerImprovedWithAddParaResult = SaleOrderSearchForManagerImprovedWithAddParaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerImprovedByteAddPara. It has the first ten members of
    ''' SaleOrderSearchForManagerImprovedWithAddPara at the same Orders 0 to 9 but no
    ''' iDealerCategoryID. Its response returns base64Binary bytes instead of a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteAddPara
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        ''' <summary>
        ''' sCustomerDealer is the last element in this wrapper, at Order 9. There is no Order 10
        ''' member here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ten parameters follow Order 0 to 9. Positional calls written for the
        ''' eleven-parameter AddPara constructors will not fit here, because this one takes no
        ''' trailing iDealerCategoryID.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerImprovedByteAddPara. The class name ends in 1
    ''' and the wrapper name ends in Response, and the result is a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddParaResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteAddPara1
        
        ''' <summary>
        ''' The result is the single base64Binary element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchForManagerImprovedByteAddParaResult = SaleOrderSearchForManagerImprovedByteAddParaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForManagerImprovedByteAddPara2. Its eleven members have the same
    ''' names, types and Orders as SaleOrderSearchForManagerImprovedWithAddPara. The request differs
    ''' only in its wrapper name, and its paired response returns bytes instead of a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteAddPara2
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        ''' <summary>
        ''' iDealerCategoryID at Order 10 is the one member that AddPara2 has and
        ''' SaleOrderSearchForManagerImprovedByteAddPara lacks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The eleven parameters mirror Order 0 to 10, so a positional call that works for the
        ''' SaleOrderSearchForManagerImprovedWithAddPara constructor has the same argument order
        ''' here.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchForManagerImprovedByteAddPara2. The class name is the
    ''' AddPara2 name with 1 appended, and the wrapper name is the AddPara2 name plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2Response", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForManagerImprovedByteAddPara21
        
        ''' <summary>
        ''' The result is a base64Binary byte array at Order 0; this class does not interpret its
        ''' contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte)
            MyBase.New
            Me.SaleOrderSearchForManagerImprovedByteAddPara2Result = SaleOrderSearchForManagerImprovedByteAddPara2Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchByte, with a different member set from the manager searches.
    ''' sSaleOrderRef and sInvoiceRef come first at Orders 0 and 1, which pushes iSiteID and
    ''' iOrderStatusID to Orders 2 and 3. It then adds a date range, product code, post code,
    ''' customer name, employee, mobile and dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' dtStartDate and dtEndDate are Date value types, so if they are unset they hold
        ''' Date.MinValue rather than Nothing. Nothing in this class checks that the start date is
        ''' not after the end date.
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
        ''' Here the member is named iEmployeeID rather than EmployeeID. Element names come from
        ''' field names, so this element's name differs from the one in the manager requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        ''' <summary>
        ''' Mobile is a string at Order 10 and stays Nothing if it is unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        ''' <summary>
        ''' strDealerCode is named differently from DealerCode in the other requests, so its element
        ''' name differs too. It is the last element, at Order 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The twelve parameters follow Order 0 to 11. Example: New("SO1", Nothing, 3, 0, d1, d2,
        ''' Nothing, Nothing, Nothing, 7, Nothing, "D1") sets only the reference, site, status,
        ''' dates, employee and dealer code, and leaves the other strings Nothing.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String)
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
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchByteRequest, with a single byte result under the wrapper
    ''' name plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchByteResponse
        
        ''' <summary>
        ''' The base64Binary result is the only body member, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchByteResult() As Byte)
            MyBase.New
            ' Stores the array reference rather than a copy.
            Me.SaleOrderSearchByteResult = SaleOrderSearchByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchByteRetail. It matches SaleOrderSearchByteRequest member for
    ''' member through Order 10, then inserts iChannelID at Order 11, which pushes strDealerCode to
    ''' Order 12.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchByteRetailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        ''' <summary>
        ''' iChannelID is an Integer, so it holds 0 if the caller leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public iChannelID As Integer
        
        ''' <summary>
        ''' strDealerCode is at Order 12 here, one place later than in SaleOrderSearchByteRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The thirteen parameters follow Order 0 to 12. iChannelID is the twelfth argument and
        ''' comes before strDealerCode, so a call copied from the SaleOrderSearchByteRequest
        ''' constructor needs an Integer inserted before the dealer code.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String)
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
            Me.iChannelID = iChannelID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with SaleOrderSearchByteRetailRequest; the wrapper name is the retail
    ''' request's wrapper name plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchByteRetailResponse
        
        ''' <summary>
        ''' The result is a base64Binary byte array at Order 0, left uninterpreted by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByteRetailResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so both share one array, and Nothing is stored
        ''' without a check.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchByteRetailResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchByteRetailResult = SaleOrderSearchByteRetailResult
        End Sub
    End Class
    
End Namespace
