' Defines the XML data types and SOAP message contracts for four describe operations: search
' layouts, search scope order, compact layouts and approval layouts. Each request class carries a
' SessionHeader and a PackageVersionHeader as SOAP headers, plus the call's parameters in a
' wrapped body. Each response class carries a LimitInfoHeader header and a result body. The result
' types are plain property bags whose setters store the value and then raise PropertyChanged. No
' state is shared between classes, and no call order is needed beyond building a request, sending
' it and reading the response.
Option Strict On
Option Explicit On



''' <summary>
''' Holds the search layout for one object type. Every element is written in the enterprise SOAP
''' namespace set on the type. Callers can subscribe to PropertyChanged to see each assignment,
''' including those made by the XML serializer while it reads a response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSearchLayoutResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private errorMsgField As String
    
    Private labelField As String
    
    ''' <summary>
    ''' Nullable so that a nil element can be told apart from a real value; xsi:nil="true" reads
    ''' back as Nothing, while &lt;limitRows&gt;0&lt;/limitRows&gt; reads back as 0.
    ''' </summary>
    Private limitRowsField As System.Nullable(Of Integer)
    
    Private objectTypeField As String
    
    Private searchColumnsField() As DescribeColumn
    
    ''' <summary>
    ''' Once any element of a type uses Order, XmlSerializer requires every element of that type to
    ''' use it. The numbers 0 to 4 fix the wire sequence as errorMsg, label, limitRows, objectType,
    ''' searchColumns, so renumbering changes the XML that is produced and accepted. IsNullable
    ''' makes a Nothing value go out as an xsi:nil element rather than being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, [Order]:=0)>  _
    Public Property errorMsg() As String
        Get
            Return Me.errorMsgField
        End Get
        Set
            Me.errorMsgField = value
            ' The event is raised after assignment, so a handler that reads the property sees the
            ' new value. It fires on every set, even when the value is unchanged.
            Me.RaisePropertyChanged("errorMsg")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, [Order]:=1)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, [Order]:=2)>  _
    Public Property limitRows() As System.Nullable(Of Integer)
        Get
            Return Me.limitRowsField
        End Get
        Set
            Me.limitRowsField = value
            Me.RaisePropertyChanged("limitRows")
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable, a Nothing objectType is left out of the XML entirely instead of being
    ''' sent as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
    Public Property objectType() As String
        Get
            Return Me.objectTypeField
        End Get
        Set
            Me.objectTypeField = value
            Me.RaisePropertyChanged("objectType")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes no wrapper element; each DescribeColumn becomes its
    ''' own searchColumns sibling element. Because of IsNullable, Nothing entries inside the array
    ''' are written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("searchColumns", IsNullable:=true, [Order]:=4)>  _
    Public Property searchColumns() As DescribeColumn()
        Get
            Return Me.searchColumnsField
        End Get
        Set
            Me.searchColumnsField = value
            Me.RaisePropertyChanged("searchColumns")
        End Set
    End Property
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters work without any
    ''' subscriber.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed in is a literal string that must match the property name exactly for binding
    ''' consumers to react. Renaming a property therefore means updating its string too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one column of a search layout and is used as an item of
''' DescribeSearchLayoutResult.searchColumns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeColumn
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private fieldField As String
    
    Private formatField As String
    
    Private labelField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' A Boolean has no null state, and there is no Specified companion, so sortable is always
    ''' serialized; it reads False when the element was never set.
    ''' </summary>
    Private sortableField As Boolean
    
    ''' <summary>
    ''' field, label and name lack IsNullable and are omitted when Nothing; format alone is sent as
    ''' nil in that case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("field")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, [Order]:=1)>  _
    Public Property format() As String
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
            Me.RaisePropertyChanged("format")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=2)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=4)>  _
    Public Property sortable() As Boolean
        Get
            Return Me.sortableField
        End Get
        Set
            Me.sortableField = value
            Me.RaisePropertyChanged("sortable")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as the other result types: handlers get this instance as sender and the
    ''' property name as a string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A message contract for the describeSearchLayouts call. IsWrapped places the body members inside
''' a describeSearchLayouts element in the enterprise namespace, while the fields marked
''' MessageHeader travel in the SOAP header block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSearchLayouts", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSearchLayoutsRequest
    
    ''' <summary>
    ''' Sent as a SOAP header rather than in the body, so it does not take part in the body's Order
    ''' sequence.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' The header holds an array; XmlArrayItem names each entry packageVersions, and with
    ''' IsNullable false, Nothing entries are skipped rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false),  _
     System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' A string array combined with XmlElementAttribute yields one repeated sObjectType element per
    ''' entry, so a single call can name several object types. For example, two names produce two
    ''' sibling sObjectType elements inside the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sObjectType")>  _
    Public sObjectType() As String
    
    ''' <summary>
    ''' The parameterless constructor lets the serialization layer create an empty instance and then
    ''' fill in its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to the matching public field as given; nothing is checked or
    ''' defaulted.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal sObjectType() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.sObjectType = sObjectType
    End Sub
End Class

''' <summary>
''' The reply to describeSearchLayouts; its body is wrapped in a describeSearchLayoutsResponse
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSearchLayoutsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSearchLayoutsResponse
    
    ''' <summary>
    ''' Read from the SOAP header of the reply. Each entry arrives as a limitInfo child element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Results arrive as repeated result elements with no wrapper. Because of IsNullable, a nil
    ''' result element becomes a Nothing entry, so callers must check each item before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)>  _
    Public result() As DescribeSearchLayoutResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeSearchLayoutResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' One entry of the search scope order, pairing a keyPrefix with a name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeSearchScopeOrderResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private keyPrefixField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' Neither element is nullable, so a Nothing value is simply omitted from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property keyPrefix() As String
        Get
            Return Me.keyPrefixField
        End Get
        Set
            Me.keyPrefixField = value
            Me.RaisePropertyChanged("keyPrefix")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This request has no body members; the describeSearchScopeOrder wrapper is sent empty, and only
''' the two headers carry data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSearchScopeOrder", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSearchScopeOrderRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the headers only, since the call takes no body parameters.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
    End Sub
End Class

''' <summary>
''' The reply to describeSearchScopeOrder, wrapped in a describeSearchScopeOrderResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeSearchScopeOrderResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeSearchScopeOrderResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Repeated result elements without a wrapper. Unlike the search layout reply, IsNullable is
    ''' not set here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeSearchScopeOrderResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeSearchScopeOrderResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' The compact layouts of one object type. It holds the layouts themselves, the id of the default
''' one, and which layout each record type maps to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeCompactLayoutsResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private compactLayoutsField() As DescribeCompactLayout
    
    Private defaultCompactLayoutIdField As String
    
    Private recordTypeCompactLayoutMappingsField() As RecordTypeCompactLayoutMapping
    
    ''' <summary>
    ''' The array is flattened into repeated compactLayouts elements; a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("compactLayouts", [Order]:=0)>  _
    Public Property compactLayouts() As DescribeCompactLayout()
        Get
            Return Me.compactLayoutsField
        End Get
        Set
            Me.compactLayoutsField = value
            Me.RaisePropertyChanged("compactLayouts")
        End Set
    End Property
    
    ''' <summary>
    ''' Presumably refers to a layout's id in compactLayouts, but the code keeps no link between
    ''' them and checks nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
    Public Property defaultCompactLayoutId() As String
        Get
            Return Me.defaultCompactLayoutIdField
        End Get
        Set
            Me.defaultCompactLayoutIdField = value
            Me.RaisePropertyChanged("defaultCompactLayoutId")
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened into repeated recordTypeCompactLayoutMappings elements, one per
    ''' RecordTypeCompactLayoutMapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("recordTypeCompactLayoutMappings", [Order]:=2)>  _
    Public Property recordTypeCompactLayoutMappings() As RecordTypeCompactLayoutMapping()
        Get
            Return Me.recordTypeCompactLayoutMappingsField
        End Get
        Set
            Me.recordTypeCompactLayoutMappingsField = value
            Me.RaisePropertyChanged("recordTypeCompactLayoutMappings")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A single compact layout: its buttons, field and image items, and its identifying id, label and
''' name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeCompactLayout
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private actionsField() As DescribeLayoutButton
    
    Private fieldItemsField() As DescribeLayoutItem
    
    Private idField As String
    
    Private imageItemsField() As DescribeLayoutItem
    
    Private labelField As String
    
    Private nameField As String
    
    <System.Xml.Serialization.XmlElementAttribute("actions", [Order]:=0)>  _
    Public Property actions() As DescribeLayoutButton()
        Get
            Return Me.actionsField
        End Get
        Set
            Me.actionsField = value
            Me.RaisePropertyChanged("actions")
        End Set
    End Property
    
    ''' <summary>
    ''' fieldItems and imageItems share the DescribeLayoutItem type but serialize under different
    ''' element names, so only the element name tells the two lists apart in XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fieldItems", [Order]:=1)>  _
    Public Property fieldItems() As DescribeLayoutItem()
        Get
            Return Me.fieldItemsField
        End Get
        Set
            Me.fieldItemsField = value
            Me.RaisePropertyChanged("fieldItems")
        End Set
    End Property
    
    ''' <summary>
    ''' The id sits between the two item arrays in the Order sequence. Its position in the XML
    ''' follows Order, not the order of declaration.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=2)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("imageItems", [Order]:=3)>  _
    Public Property imageItems() As DescribeLayoutItem()
        Get
            Return Me.imageItemsField
        End Get
        Set
            Me.imageItemsField = value
            Me.RaisePropertyChanged("imageItems")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=4)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=5)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Maps one record type to a compact layout by id and name. The available flag is carried
''' alongside.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class RecordTypeCompactLayoutMapping
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private availableField As Boolean
    
    Private compactLayoutIdField As String
    
    Private compactLayoutNameField As String
    
    Private recordTypeIdField As String
    
    Private recordTypeNameField As String
    
    ''' <summary>
    ''' As a Boolean, available is always written and defaults to False when never assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property available() As Boolean
        Get
            Return Me.availableField
        End Get
        Set
            Me.availableField = value
            Me.RaisePropertyChanged("available")
        End Set
    End Property
    
    ''' <summary>
    ''' compactLayoutId alone is nillable in this type. A Nothing id goes out as xsi:nil, while the
    ''' other Nothing strings are left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, [Order]:=1)>  _
    Public Property compactLayoutId() As String
        Get
            Return Me.compactLayoutIdField
        End Get
        Set
            Me.compactLayoutIdField = value
            Me.RaisePropertyChanged("compactLayoutId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=2)>  _
    Public Property compactLayoutName() As String
        Get
            Return Me.compactLayoutNameField
        End Get
        Set
            Me.compactLayoutNameField = value
            Me.RaisePropertyChanged("compactLayoutName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
    Public Property recordTypeId() As String
        Get
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
            Me.RaisePropertyChanged("recordTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=4)>  _
    Public Property recordTypeName() As String
        Get
            Return Me.recordTypeNameField
        End Get
        Set
            Me.recordTypeNameField = value
            Me.RaisePropertyChanged("recordTypeName")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A message contract for describeCompactLayouts, with headers sent apart from a body wrapped in a
''' describeCompactLayouts element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeCompactLayouts", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeCompactLayoutsRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Unlike the search layouts request, sObjectType here is one string, producing a single
    ''' element at position 0 of the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' Repeated recordTypeIds elements follow sObjectType. For example, three ids produce three
    ''' sibling elements after the sObjectType element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=1),  _
     System.Xml.Serialization.XmlElementAttribute("recordTypeIds")>  _
    Public recordTypeIds() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns headers and body parameters in declaration order, with no checks.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal sObjectType As String, ByVal recordTypeIds() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.sObjectType = sObjectType
        Me.recordTypeIds = recordTypeIds
    End Sub
End Class

''' <summary>
''' The reply to describeCompactLayouts; its body holds a single result rather than an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeCompactLayoutsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeCompactLayoutsResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' A single object rather than an array. IsNullable lets a nil result element read back as
    ''' Nothing, so callers must test it before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public result As DescribeCompactLayoutsResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeCompactLayoutsResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' One approval layout: its id, label and name, plus the layout items it contains.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeApprovalLayout
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    Private labelField As String
    
    Private layoutItemsField() As DescribeLayoutItem
    
    Private nameField As String
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened into repeated layoutItems elements with no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("layoutItems", [Order]:=2)>  _
    Public Property layoutItems() As DescribeLayoutItem()
        Get
            Return Me.layoutItemsField
        End Get
        Set
            Me.layoutItemsField = value
            Me.RaisePropertyChanged("layoutItems")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A message contract for describeApprovalLayout, with a body wrapped in a describeApprovalLayout
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeApprovalLayout", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeApprovalLayoutRequest
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' Each name becomes its own approvalProcessNames element after sObjectType in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=1),  _
     System.Xml.Serialization.XmlElementAttribute("approvalProcessNames")>  _
    Public approvalProcessNames() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to its public field as given.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal sObjectType As String, ByVal approvalProcessNames() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.sObjectType = sObjectType
        Me.approvalProcessNames = approvalProcessNames
    End Sub
End Class

''' <summary>
''' The reply to describeApprovalLayout, wrapped in a describeApprovalLayoutResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="describeApprovalLayoutResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class describeApprovalLayoutResponse
    
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Unlike the other replies, the array is wrapped: one result element holds repeated
    ''' approvalLayouts children. XmlArray IsNullable writes a Nothing array as a nil result
    ''' element, and item IsNullable false skips Nothing entries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="urn:enterprise.soap.sforce.com", [Order]:=0),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("approvalLayouts", IsNullable:=false)>  _
    Public result() As DescribeApprovalLayout
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the header array and result array as given.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeApprovalLayout)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class
