' Defines the request and response message shapes for a group of WCF calls: product download
' schedules, tangible product category lists, handset tariff matrices and product searches. Each
' class is a wrapped message contract, so its public fields become child elements of one wrapper
' element named on the class, in the sequence set by each MessageBodyMember Order. A caller fills
' a request object, either field by field or through its full constructor, and gets back a
' response object whose single field holds a DataSet or a base64-encoded byte array. The classes
' share no state and check nothing; every value is passed through unchanged.
Option Strict On
Option Explicit On


Namespace ws
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDateResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductDownLoadScheduleListForDate1
        
        ''' <summary>
        ''' The wrapper name on this class is ProductDownLoadScheduleListForDateResponse, so this is
        ''' a reply even though the class name lacks "Response". Its only body member is the
        ''' DataSet. The DataSet travels inside the wrapper as the XML the DataSet type writes for
        ''' itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductDownLoadScheduleListForDateResult As Global.System.Data.DataSet
        
        ''' <summary>
        ''' Builds an empty reply whose result stays Nothing until it is assigned. A reader must
        ''' therefore allow for Nothing before touching tables.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field, which is why the assignment below goes
        ''' through Me. Without Me, the parameter would be assigned to itself and the field would
        ''' stay Nothing. Only the DataSet reference is stored, so later changes to that DataSet
        ''' show through this message.
        ''' </summary>
        Public Sub New(ByVal ProductDownLoadScheduleListForDateResult As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductDownLoadScheduleListForDateResult = ProductDownLoadScheduleListForDateResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductDownLoadScheduleListRequest
        
        ''' <summary>
        ''' First of the two request members, sent at position 0. Renumbering Order changes the
        ''' element sequence inside the wrapper, and both ends must agree on that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iProductDownLoadScheduleID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form leaves iProductDownLoadScheduleID at 0 and strDealerCode at Nothing.
        ''' Those defaults are what goes out if the caller sets neither field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same order as the Order values (0 then 1), so a positional call
        ''' such as New(5, code) puts 5 in the schedule ID.
        ''' </summary>
        Public Sub New(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductDownLoadScheduleID = iProductDownLoadScheduleID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductDownLoadScheduleListResponse
        
        ''' <summary>
        ''' This is the reply for the ProductDownLoadScheduleList wrapper. It carries one DataSet at
        ''' Order 0, mirroring the ForDate reply above but under a different wrapper and member
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductDownLoadScheduleListResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field keeps the caller's DataSet reference and does not copy it. Me is needed
        ''' because the parameter shadows the field.
        ''' </summary>
        Public Sub New(ByVal ProductDownLoadScheduleListResult As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductDownLoadScheduleListResult = ProductDownLoadScheduleListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductCategoryTangibleActiveList
        
        ''' <summary>
        ''' The wrapper name equals the class name here, so this is the request side of
        ''' ProductCategoryTangibleActiveList. Its five members go out as SupplierID, CountryID,
        ''' ProductCategoryID, strDealerCode, bActive, in that order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' bActive sits at Order 4, after the string member. This differs from the tariff requests
        ''' below, where the boolean comes first at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public bActive As Boolean
        
        ''' <summary>
        ''' An empty request sends three zero IDs, a Nothing dealer code and bActive False. It does
        ''' not leave those members out, because Integer and Boolean fields always hold a value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three Integer parameters come first. Swapping SupplierID and CountryID in a positional
        ''' call compiles without complaint under Option Strict, because both are Integer; New(1, 2,
        ''' 3, code, True) sets SupplierID 1, CountryID 2 and ProductCategoryID 3.
        ''' </summary>
        Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean)
            MyBase.New
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.ProductCategoryID = ProductCategoryID
            Me.strDealerCode = strDealerCode
            Me.bActive = bActive
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleActiveListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductCategoryTangibleActiveList1
        
        ''' <summary>
        ''' This is the reply for ProductCategoryTangibleActiveList. The trailing 1 in the class
        ''' name separates it from the request class, while the wire name comes from the wrapper
        ''' attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductCategoryTangibleActiveListResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given, so Nothing passed here yields a reply with no
        ''' result.
        ''' </summary>
        Public Sub New(ByVal ProductCategoryTangibleActiveListResult As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductCategoryTangibleActiveListResult = ProductCategoryTangibleActiveListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductCategoryTangibleListByteRequest
        
        ''' <summary>
        ''' Its first three members match ProductCategoryTangibleActiveList in name, type and Order,
        ''' but this request has no bActive member. The dealer code is last at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form gives zero for every ID and Nothing for strDealerCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches Order 0 to 3 exactly. A caller switching from the ActiveList
        ''' request can reuse the same argument list minus the final Boolean.
        ''' </summary>
        Public Sub New(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.ProductCategoryID = ProductCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductCategoryTangibleListByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductCategoryTangibleListByteResponse
        
        ''' <summary>
        ''' The byte array is declared as base64Binary, so on the wire it is text four characters
        ''' per three bytes, rounded up. For example, 10 bytes become 16 characters, since 10 rounds
        ''' up to 4 groups of 3. The reader must decode the bytes into whatever format the caller
        ''' expects; nothing here interprets them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProductCategoryTangibleListByteResult() As Byte
        
        ''' <summary>
        ''' Leaves the byte array Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this keeps the caller's array rather than a copy. Editing
        ''' that array after construction changes what this message holds.
        ''' </summary>
        Public Sub New(ByVal ProductCategoryTangibleListByteResult() As Byte)
            MyBase.New
            Me.ProductCategoryTangibleListByteResult = ProductCategoryTangibleListByteResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class HansetTariffMetrixByteRequest
        
        ''' <summary>
        ''' Here the numeric IDs come in a different order from the category requests:
        ''' ProductCategoryID (1), SupplierID (2), CountryID (3). They follow bFuture at 0, so
        ''' argument lists cannot be copied across without reordering.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public bFuture As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public CountryID As Integer
        
        ''' <summary>
        ''' SelectedDate is a value type. An unset request therefore carries Date.MinValue, not an
        ''' absent element, and the receiving side sees that minimum date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public SelectedDate As Date
        
        ''' <summary>
        ''' NetworkID, BusinessTypeID and ConnectionTypeID fill Orders 5 to 7 between the date and
        ''' the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public ConnectionTypeID As Integer
        
        ''' <summary>
        ''' The dealer code closes this request at Order 8. In the ForAddon variant below, two extra
        ''' members push it to Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form yields bFuture False, all five IDs 0, SelectedDate at Date.MinValue and
        ''' strDealerCode Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nine parameters map one-to-one onto Orders 0 to 8. Five of them are Integer, so a
        ''' transposed ID in a positional call still compiles; named arguments such as
        ''' SupplierID:=... avoid that.
        ''' </summary>
        Public Sub New(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.bFuture = bFuture
            Me.ProductCategoryID = ProductCategoryID
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.SelectedDate = SelectedDate
            Me.NetworkID = NetworkID
            Me.BusinessTypeID = BusinessTypeID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class HansetTariffMetrixByteResponse
        
        ''' <summary>
        ''' This is the base64Binary reply for the HansetTariffMetrixByte wrapper. As with the
        ''' category byte reply, the array is carried as encoded text and returned raw to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public HansetTariffMetrixByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal HansetTariffMetrixByteResult() As Byte)
            MyBase.New
            Me.HansetTariffMetrixByteResult = HansetTariffMetrixByteResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class HansetTariffMetrixForAddonByteRequest
        
        ''' <summary>
        ''' The first eight members repeat HansetTariffMetrixByteRequest in name, type and Order.
        ''' This lets a caller build one from the other by copying Orders 0 to 7 directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public bFuture As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public CountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public SelectedDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public ConnectionTypeID As Integer
        
        ''' <summary>
        ''' ElementName and IsTariffCategory, at Orders 8 and 9, are what this request adds over the
        ''' plain tariff request. Because of them, strDealerCode sits at Order 10 here instead of 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public ElementName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public IsTariffCategory As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form gives the defaults of the shorter request, plus ElementName Nothing and
        ''' IsTariffCategory False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are eleven positional parameters. The two Booleans, bFuture first and
        ''' IsTariffCategory tenth, and the two Strings, ElementName ninth and strDealerCode last,
        ''' can each be swapped without a compile error, so named arguments are the safer call
        ''' style.
        ''' </summary>
        Public Sub New(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bFuture = bFuture
            Me.ProductCategoryID = ProductCategoryID
            Me.SupplierID = SupplierID
            Me.CountryID = CountryID
            Me.SelectedDate = SelectedDate
            Me.NetworkID = NetworkID
            Me.BusinessTypeID = BusinessTypeID
            Me.ConnectionTypeID = ConnectionTypeID
            Me.ElementName = ElementName
            Me.IsTariffCategory = IsTariffCategory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HansetTariffMetrixForAddonByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class HansetTariffMetrixForAddonByteResponse
        
        ''' <summary>
        ''' This reply mirrors HansetTariffMetrixByteResponse under its own wrapper and member name.
        ''' It carries the byte array as base64 text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public HansetTariffMetrixForAddonByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array by reference, so Nothing here means a reply with no result bytes.
        ''' </summary>
        Public Sub New(ByVal HansetTariffMetrixForAddonByteResult() As Byte)
            MyBase.New
            Me.HansetTariffMetrixForAddonByteResult = HansetTariffMetrixForAddonByteResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronisingSearch01
        
        ''' <summary>
        ''' Unlike ProductSynchronisingSearchRequest below, this request takes one combined
        ''' name-or-code string at Order 0 instead of separate sName and sProductCode. It also adds
        ''' iDeptID and iCatID at Orders 8 and 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sNameORProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sSupplierIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public iProductClassID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iManufacturerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public bActiveOnly As Boolean
        
        ''' <summary>
        ''' ModifiedDate is a value type, so an unset request sends Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ModifiedDate As Date
        
        ''' <summary>
        ''' Two dealer code strings travel in this request: SearchingDealerCode at Order 7 and
        ''' strDealerCode at Order 10. They are separate members, and setting one does not fill the
        ''' other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public SearchingDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public iDeptID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public iCatID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form sends every Integer as 0, bActiveOnly False, ModifiedDate as
        ''' Date.MinValue and all four strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Orders 0 to 10. SearchingDealerCode is eighth and strDealerCode is
        ''' last, both Strings, so swapping them in a positional call compiles but sends the codes
        ''' under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sNameORProductCode = sNameORProductCode
            Me.sSupplierIDList = sSupplierIDList
            Me.iProductClassID = iProductClassID
            Me.iProductTypeID = iProductTypeID
            Me.iManufacturerID = iManufacturerID
            Me.bActiveOnly = bActiveOnly
            Me.ModifiedDate = ModifiedDate
            Me.SearchingDealerCode = SearchingDealerCode
            Me.iDeptID = iDeptID
            Me.iCatID = iCatID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch01Response", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronisingSearch011
        
        ''' <summary>
        ''' The wrapper name makes this the reply to ProductSynchronisingSearch01. The class name
        ''' ends in 011 only to differ from the request class; its one member is the DataSet at
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductSynchronisingSearch01Result As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the DataSet reference given, and Me is needed because the parameter shadows the
        ''' field.
        ''' </summary>
        Public Sub New(ByVal ProductSynchronisingSearch01Result As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductSynchronisingSearch01Result = ProductSynchronisingSearch01Result
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnly", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSearchForProductSetupTangibleOnly
        
        ''' <summary>
        ''' This is the request for ProductSearchForProductSetupTangibleOnly. Strings and Integers
        ''' alternate at the start (SearchString, SupplierID, AccountCode), and three Booleans are
        ''' spread across Orders 3, 7 and 9.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SearchString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public AccountCode As String
        
        ''' <summary>
        ''' IsActive, bShowAll and bOnlyTangible are independent members. Each is sent on its own,
        ''' and this class links none of them to the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public IsActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public DepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ManufactureID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public bShowAll As Boolean
        
        ''' <summary>
        ''' SiteID sits between the two later Booleans, at Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public bOnlyTangible As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form sends the two search strings and the dealer code as Nothing, the four IDs
        ''' as 0 and all three Booleans as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters match Orders 0 to 10. For example, New(text, 7, acct, True, 0, 0, 0,
        ''' False, 2, True, code) sets SupplierID 7, IsActive True, bShowAll False, SiteID 2 and
        ''' bOnlyTangible True. Miscounting positions among the three Booleans goes unnoticed by the
        ''' compiler.
        ''' </summary>
        Public Sub New(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SearchString = SearchString
            Me.SupplierID = SupplierID
            Me.AccountCode = AccountCode
            Me.IsActive = IsActive
            Me.ProductCategoryID = ProductCategoryID
            Me.DepartmentID = DepartmentID
            Me.ManufactureID = ManufactureID
            Me.bShowAll = bShowAll
            Me.SiteID = SiteID
            Me.bOnlyTangible = bOnlyTangible
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchForProductSetupTangibleOnlyResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSearchForProductSetupTangibleOnly1
        
        ''' <summary>
        ''' This is the reply to the tangible-only product setup search. Its one DataSet member is
        ''' at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductSearchForProductSetupTangibleOnlyResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal ProductSearchForProductSetupTangibleOnlyResult As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductSearchForProductSetupTangibleOnlyResult = ProductSearchForProductSetupTangibleOnlyResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearch", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronisingSearchRequest
        
        ''' <summary>
        ''' This request splits the search text into sName (Order 0) and sProductCode (Order 1).
        ''' Compared with ProductSynchronisingSearch01, it has no department or category IDs, so the
        ''' Orders of all later members shift by one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public sSupplierIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public iProductClassID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public iManufacturerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public bActiveOnly As Boolean
        
        ''' <summary>
        ''' ModifiedDate is at Order 7 here, not 6, because of the extra string at the start. An
        ''' unset value goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public ModifiedDate As Date
        
        ''' <summary>
        ''' SearchingDealerCode and strDealerCode are adjacent at Orders 8 and 9, both Strings, and
        ''' each is filled independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public SearchingDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The empty form leaves the five strings Nothing, the three IDs 0, bActiveOnly False and
        ''' ModifiedDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are ten positional parameters in Order sequence. The first three are all Strings,
        ''' so passing a product code in the sName slot compiles and sends it under the wrong
        ''' element.
        ''' </summary>
        Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            MyBase.New
            Me.sName = sName
            Me.sProductCode = sProductCode
            Me.sSupplierIDList = sSupplierIDList
            Me.iProductClassID = iProductClassID
            Me.iProductTypeID = iProductTypeID
            Me.iManufacturerID = iManufacturerID
            Me.bActiveOnly = bActiveOnly
            Me.ModifiedDate = ModifiedDate
            Me.SearchingDealerCode = SearchingDealerCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSynchronisingSearchResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ProductSynchronisingSearchResponse
        
        ''' <summary>
        ''' This is the reply to ProductSynchronisingSearch, carrying its result as a DataSet at
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public ProductSynchronisingSearchResult As Global.System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's DataSet reference. If the shadowing parameter were assigned without
        ''' Me, the field would remain Nothing.
        ''' </summary>
        Public Sub New(ByVal ProductSynchronisingSearchResult As Global.System.Data.DataSet)
            MyBase.New
            Me.ProductSynchronisingSearchResult = ProductSynchronisingSearchResult
        End Sub
    End Class
End Namespace
