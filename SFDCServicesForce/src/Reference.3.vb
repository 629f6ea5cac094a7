' Defines the records and message wrappers used with the enterprise SOAP describe calls for
' quick-action list items, flexible page regions, the app menu and the global theme. Each record
' class keeps private backing fields behind public properties, and every setter stores the value
' and then raises PropertyChanged with that property's name. The records nest into trees, as when
' a theme holds theme items that each carry color and icon arrays, and the XML serializer walks
' those trees in the Order given on each property. The request wrappers put the session and
' package-version values into SOAP headers and the call arguments into a wrapped body. The
' response wrappers read a limit-info header and a result body member.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' XmlSerializer maps this class to an XML type in the enterprise namespace and builds instances
''' through the implicit parameterless constructor. Once any member carries an Order, every
''' serialized member must carry one, so a new property here also needs an Order. Renumbering the
''' existing Orders changes the element sequence on the wire.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeQuickActionListItemResult
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable, so a missing value stays distinct from every real value. Because its property sets
    ''' IsNullable, Nothing is written as an element marked xsi:nil rather than being left out.
    ''' </summary>
    Private accessLevelRequiredField As System.Nullable(Of ShareAccessLevel)
    
    ''' <summary>
    ''' Written as repeated sibling "colors" elements with no wrapper element, so Nothing and an
    ''' empty array both produce no elements and a reader cannot tell them apart.
    ''' </summary>
    Private colorsField() As DescribeColor
    
    ''' <summary>
    ''' Its property sets IsNullable, so a Nothing URL still appears in the output as a nil element.
    ''' </summary>
    Private iconUrlField As String
    
    ''' <summary>
    ''' Holds the caller's array reference, not a copy, so later edits to that array's slots show up
    ''' here without any PropertyChanged notification.
    ''' </summary>
    Private iconsField() As DescribeIcon
    
    ''' <summary>
    ''' No IsNullable is set on this property, so a Nothing label is dropped from the serialized
    ''' element list entirely.
    ''' </summary>
    Private labelField As String
    
    Private miniIconUrlField As String
    
    Private quickActionNameField As String
    
    ''' <summary>
    ''' One of the three nullable string elements in this class, together with iconUrl and
    ''' accessLevelRequired; a Nothing value is written as xsi:nil.
    ''' </summary>
    Private targetSobjectTypeField As String
    
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property accessLevelRequired() As System.Nullable(Of ShareAccessLevel)
        Get
            ' Returns the stored Nullable as it is, so callers must check HasValue before reading
            ' Value.
            Return Me.accessLevelRequiredField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back sees the new value. There is no equality check, so assigning the same
            ' value again still raises the event.
            Me.accessLevelRequiredField = Value
            Me.RaisePropertyChanged("accessLevelRequired")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("colors", Order:=1)>  _
    Public Property colors() As DescribeColor()
        Get
            ' Returns the stored array itself, so changing its elements through this getter raises
            ' no event; only assigning a whole array does.
            Return Me.colorsField
        End Get
        Set
            ' The event fires even when Value is Nothing or is the same array already stored.
            Me.colorsField = Value
            Me.RaisePropertyChanged("colors")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property iconUrl() As String
        Get
            ' Gives back whatever was last assigned or deserialized; an absent element leaves
            ' Nothing, and so does a nil element.
            Return Me.iconUrlField
        End Get
        Set
            Me.iconUrlField = Value
            Me.RaisePropertyChanged("iconUrl")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=3)>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = Value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property label() As String
        Get
            ' Gives back Nothing when the serialized input had no label element, because nothing
            ' ever assigns the field.
            Return Me.labelField
        End Get
        Set
            Me.labelField = Value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property miniIconUrl() As String
        Get
            Return Me.miniIconUrlField
        End Get
        Set
            Me.miniIconUrlField = Value
            Me.RaisePropertyChanged("miniIconUrl")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property quickActionName() As String
        Get
            Return Me.quickActionNameField
        End Get
        Set
            Me.quickActionNameField = Value
            ' The string passed must match the property name exactly; if the property is renamed
            ' and this string is not, bound listeners watch a name that never changes.
            Me.RaisePropertyChanged("quickActionName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property targetSobjectType() As String
        Get
            Return Me.targetSobjectTypeField
        End Get
        Set
            Me.targetSobjectTypeField = Value
            Me.RaisePropertyChanged("targetSobjectType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property type() As String
        Get
            ' The property is named type in lower case; in VB it still stays separate from the
            ' Type keyword only because it is declared as a member.
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    ''' <summary>
    ''' Fulfils INotifyPropertyChanged; subscribers get this instance as the sender and the changed
    ''' property's name in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own members with the same
    ''' event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so a set with no subscribers only
        ' stores the value. A new PropertyChangedEventArgs is created on every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeColor
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of this class's properties sets IsNullable, so any string left as Nothing is simply
    ''' omitted from the output.
    ''' </summary>
    Private colorField As String
    
    Private contextField As String
    
    Private themeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property color() As String
        Get
            ' Read back as the raw text from the XML element; the code here does no parsing or
            ' validation of the color format.
            Return Me.colorField
        End Get
        Set
            Me.colorField = Value
            ' Raised after the store, in the same order as every other setter in this file.
            Me.RaisePropertyChanged("color")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property context() As String
        Get
            ' Paired with color and theme, this value is stored and passed on unchanged.
            Return Me.contextField
        End Get
        Set
            Me.contextField = Value
            Me.RaisePropertyChanged("context")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property theme() As String
        Get
            Return Me.themeField
        End Get
        Set
            Me.themeField = Value
            Me.RaisePropertyChanged("theme")
        End Set
    End Property
    
    ''' <summary>
    ''' Each record class declares its own event and raiser instead of sharing a base class; each
    ''' one inherits straight from Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same pattern as the other records: one new event-args object per assignment, carrying
        ' the literal property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeIcon
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Plain string with no nil handling, so a Nothing content type disappears from the output.
    ''' </summary>
    Private contentTypeField As String
    
    ''' <summary>
    ''' Nullable with IsNullable on the property. For example, an icon with width 16 and height
    ''' Nothing serializes to a width element holding 16 and a height element marked xsi:nil.
    ''' </summary>
    Private heightField As System.Nullable(Of Integer)
    
    Private themeField As String
    
    Private urlField As String
    
    ''' <summary>
    ''' Treated like height; HasValue is False both when the element was nil and when it was absent.
    ''' </summary>
    Private widthField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property contentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = Value
            Me.RaisePropertyChanged("contentType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property height() As System.Nullable(Of Integer)
        Get
            ' Callers needing a number must supply their own fallback, such as GetValueOrDefault,
            ' because Nothing is a legal stored state.
            Return Me.heightField
        End Get
        Set
            Me.heightField = Value
            Me.RaisePropertyChanged("height")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property theme() As String
        Get
            Return Me.themeField
        End Get
        Set
            Me.themeField = Value
            Me.RaisePropertyChanged("theme")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = Value
            ' Raised after the URL is stored; as with the other setters, the value is not checked.
            Me.RaisePropertyChanged("url")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property width() As System.Nullable(Of Integer)
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = Value
            Me.RaisePropertyChanged("width")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here are stored in the event's backing delegate; the class never detaches
    ''' them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeFlexiPageRegion
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Flattened array: each component becomes its own "components" element directly inside the
    ''' region element, in array order.
    ''' </summary>
    Private componentsField() As DescribeComponentInstance
    
    ''' <summary>
    ''' Written after the components because its Order is 1, so in the XML the region's name follows
    ''' its component list.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("components", Order:=0)>  _
    Public Property components() As DescribeComponentInstance()
        Get
            ' Returns the shared array, so edits to its slots go unannounced to listeners.
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = Value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property name() As String
        Get
            ' Nothing here means the name element was absent, since this property has no
            ' IsNullable.
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same literal-name notification as the other records; the names are passed as
        ' strings, so the compiler does not check them.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeComponentInstance
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Flattened into repeated "properties" elements; Nothing or an empty array leaves no trace in
    ''' the XML.
    ''' </summary>
    Private propertiesField() As DescribeComponentInstanceProperty
    
    ''' <summary>
    ''' Written after the properties list, because the Order values place properties at 0, typeName
    ''' at 1 and typeNamespace at 2.
    ''' </summary>
    Private typeNameField As String
    
    Private typeNamespaceField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("properties", Order:=0)>  _
    Public Property properties() As DescribeComponentInstanceProperty()
        Get
            Return Me.propertiesField
        End Get
        Set
            Me.propertiesField = Value
            Me.RaisePropertyChanged("properties")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property typeName() As String
        Get
            ' Returns the stored name as it is; nothing here combines it with typeNamespace.
            Return Me.typeNameField
        End Get
        Set
            Me.typeNameField = Value
            Me.RaisePropertyChanged("typeName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property typeNamespace() As String
        Get
            Return Me.typeNamespaceField
        End Get
        Set
            Me.typeNamespaceField = Value
            Me.RaisePropertyChanged("typeNamespace")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised once per assignment, with the instance as sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeComponentInstanceProperty
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With no IsNullable, a Nothing name is dropped, while value below is kept as a nil element.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' IsNullable is set on its property, so an entry whose value is Nothing still appears as a
    ''' name element followed by a nil value element.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property value() As String
        Get
            ' Returns Nothing both for a nil element and for a missing one; the two cases are not
            ' told apart after deserialization.
            Return Me.valueField
        End Get
        Set
            Me.valueField = Value
            Me.RaisePropertyChanged("value")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification path as the other records in this file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeFlexiPages", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeFlexiPagesRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("flexiPages")>  _
    Public flexiPages() As String
    
    ''' <summary>
    ''' Parameterless constructor that the messaging stack uses to build the message before filling
    ''' its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three arguments by reference without copying or checking them. SessionHeader and
    ''' PackageVersionHeader go into the SOAP header, the second as a wrapper holding
    ''' "packageVersions" items. The flexiPages strings become repeated "flexiPages" elements inside
    ''' the describeFlexiPages body wrapper.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal flexiPages() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.flexiPages = flexiPages
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeFlexiPagesResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeFlexiPagesResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As DescribeFlexiPageResult
    
    ''' <summary>
    ''' Used when a reply is deserialized into this wrapper; the fields stay Nothing until they are
    ''' filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' LimitInfoHeader is read from the SOAP header as a list of "limitInfo" items. Each element of
    ''' result comes from one repeated "result" element in the response body.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeFlexiPageResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeAppMenuItem
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Color array for the menu item, serialized as repeated unwrapped "colors" elements at Order
    ''' 0.
    ''' </summary>
    Private colorsField() As DescribeColor
    
    ''' <summary>
    ''' A Nothing value omits the content element, since this property has no IsNullable.
    ''' </summary>
    Private contentField As String
    
    ''' <summary>
    ''' Icons come after content and before label, following Order 0 to 6 across this class's seven
    ''' properties.
    ''' </summary>
    Private iconsField() As DescribeIcon
    
    Private labelField As String
    
    Private nameField As String
    
    Private typeField As String
    
    Private urlField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("colors", Order:=0)>  _
    Public Property colors() As DescribeColor()
        Get
            ' Returns the stored array reference, so element edits through it raise nothing.
            Return Me.colorsField
        End Get
        Set
            Me.colorsField = Value
            ' Raised after the new array reference is stored.
            Me.RaisePropertyChanged("colors")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property content() As String
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = Value
            ' Raised on every assignment, including one that repeats the current value.
            Me.RaisePropertyChanged("content")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=2)>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = Value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = Value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            ' The name string must stay in step with the property name for bound listeners.
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
            ' Like the other record classes, the type property only stores text; it is not linked
            ' to any .NET type.
            Me.RaisePropertyChanged("type")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = Value
            ' URL is the last element written for a menu item, at Order 6.
            Me.RaisePropertyChanged("url")
        End Set
    End Property
    
    ''' <summary>
    ''' Every record class in this file exposes the event the same way, so one handler can be
    ''' attached to any of them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No handler attached means no effect beyond the stored value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeAppMenu", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeAppMenuRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public appMenuType As AppMenuType
    
    ''' <summary>
    ''' Needed by the messaging stack, which fills the fields after building the object.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header values and the menu type. appMenuType is the only body member, so the
    ''' describeAppMenu wrapper holds exactly one child element.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal appMenuType As AppMenuType)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.appMenuType = appMenuType
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeAppMenuResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeAppMenuResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("appMenuItems", IsNullable:=false)>  _
    Public result() As DescribeAppMenuItem
    
    ''' <summary>
    ''' Starts with Nothing fields; deserialization fills them from the reply.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Unlike the flexible-page response, result here sits inside one wrapper element whose
    ''' children are "appMenuItems". Because that wrapper sets IsNullable, a Nothing result is sent
    ''' as a nil wrapper rather than dropped.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeAppMenuItem)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeGlobalTheme
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single nested record, not an array; how its type is written is left to its own
    ''' serialization attributes.
    ''' </summary>
    Private globalField As DescribeGlobalResult
    
    ''' <summary>
    ''' Serialized with XmlArray, so the items sit inside one "theme" wrapper element as
    ''' "themeItems" children, unlike the unwrapped colors and icons arrays elsewhere in this file.
    ''' </summary>
    Private themeField() As DescribeThemeItem
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [global]() As DescribeGlobalResult
        Get
            ' The property is declared as [global] because Global is a VB keyword; the brackets
            ' keep it a plain member name, and the XML element is still named global.
            Return Me.globalField
        End Get
        Set
            Me.globalField = Value
            ' The event reports "global" without brackets, matching the name the property has
            ' outside VB.
            Me.RaisePropertyChanged("global")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("themeItems", IsNullable:=false)>  _
    Public Property theme() As DescribeThemeItem()
        Get
            ' Returns the stored item array; an empty theme wrapper yields an array with no items.
            Return Me.themeField
        End Get
        Set
            Me.themeField = Value
            ' Raised after the new array reference is stored.
            Me.RaisePropertyChanged("theme")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is this theme record, and the name identifies which of its two properties
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DescribeThemeItem
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One theme item's colors, written as repeated "colors" elements within each "themeItems"
    ''' element.
    ''' </summary>
    Private colorsField() As DescribeColor
    
    ''' <summary>
    ''' Icons follow colors, at Order 1.
    ''' </summary>
    Private iconsField() As DescribeIcon
    
    ''' <summary>
    ''' The name comes last, at Order 2, after the two arrays.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("colors", Order:=0)>  _
    Public Property colors() As DescribeColor()
        Get
            Return Me.colorsField
        End Get
        Set
            Me.colorsField = Value
            Me.RaisePropertyChanged("colors")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=1)>  _
    Public Property icons() As DescribeIcon()
        Get
            ' Returns the array itself; changes to its slots raise no notification.
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = Value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            ' The event fires whether or not the name changed.
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same raiser shape as every other record class here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeGlobalTheme", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeGlobalThemeRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Lets the messaging stack build an empty request.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only header values are taken; the describeGlobalTheme body wrapper has no members, so it
    ''' goes out as an empty element.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeGlobalThemeResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeGlobalThemeResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public result As DescribeGlobalTheme
    
    ''' <summary>
    ''' Fields remain Nothing until the reply is read into them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Unlike the flexible-page and app-menu responses, result here is a single DescribeGlobalTheme
    ''' object, not an array. The limit info still arrives through the SOAP header.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result As DescribeGlobalTheme)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class
