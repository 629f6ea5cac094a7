' Defines the XML-serializable data types and message contracts for a describeTabs SOAP exchange,
' plus several single-purpose SOAP header types, all bound to the urn:enterprise.soap.sforce.com
' namespace. A describeTabsRequest carries only headers (a session header and a package-version
' list), and the matching describeTabsResponse returns limit-info headers and a body array of
' DescribeTabSetResult, each of which nests DescribeTab entries with their colors and icons. Every
' data class keeps values in private backing fields and raises PropertyChanged from each setter
' through its own RaisePropertyChanged helper, so observers are notified of every assignment. The
' Order values on the XmlElement attributes fix the element sequence on the wire, so reordering or
' renumbering them changes the serialized XML. Option Strict Off lets this file use implicit
' narrowing conversions and late binding without compile errors.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' One tab set in a describeTabs result. Its five elements serialize in the fixed order label,
''' logoUrl, namespace, selected, tabs, as set by the Order values on the properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DescribeTabSetResult
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private labelField As String
    
    Private logoUrlField As String
    
    Private namespaceField As String
    
    ''' <summary>
    ''' A plain Boolean with no matching "Specified" member, so it is always written when
    ''' serializing. When the element is absent on read, it stays False and cannot be told apart
    ''' from an explicit false.
    ''' </summary>
    Private selectedField As Boolean
    
    ''' <summary>
    ''' Nothing in this class initializes the array, so it is Nothing until a setter or the
    ''' serializer assigns it. Callers should test for Nothing before iterating.
    ''' </summary>
    Private tabsField() As DescribeTab
    
    ''' <summary>
    ''' Each setter first stores the value and then raises PropertyChanged with the literal property
    ''' name. The event fires even when the new value equals the old one, because there is no
    ''' comparison.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property logoUrl() As String
        Get
            Return Me.logoUrlField
        End Get
        Set
            Me.logoUrlField = value
            Me.RaisePropertyChanged("logoUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the VB keyword Namespace. The XML element name and the PropertyChanged
    ''' name are both the lowercase "namespace".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property [namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
            Me.RaisePropertyChanged("namespace")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property selected() As Boolean
        Get
            Return Me.selectedField
        End Get
        Set
            Me.selectedField = value
            Me.RaisePropertyChanged("selected")
        End Set
    End Property
    
    ''' <summary>
    ''' With XmlElement applied to an array, each DescribeTab is written as a repeated sibling
    ''' &lt;tabs&gt; element, with no wrapping container element. For example, two tabs produce two
    ''' consecutive &lt;tabs&gt; elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("tabs", Order:=4)>  _
    Public Property tabs() As DescribeTab()
        Get
            Return Me.tabsField
        End Get
        Set
            Me.tabsField = value
            Me.RaisePropertyChanged("tabs")
        End Set
    End Property
    
    ''' <summary>
    ''' Each setter in this class raises this event. VB backs it with an implicit
    ''' PropertyChangedEvent field, which RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every property setter after the backing field changes. The argument must match the
    ''' public property name exactly, or bound consumers will not refresh that property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first so that a handler removed between the Nothing
        ' test and the call cannot cause a null invocation.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A single tab within a tab set. It has eight ordered elements, and its two array members nest
''' further describe types.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class DescribeTab
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other arrays here, this starts as Nothing. Through the XmlElement("colors") on its
    ''' property, each DescribeColor becomes a repeated &lt;colors&gt; element.
    ''' </summary>
    Private colorsField() As DescribeColor
    
    ''' <summary>
    ''' A Boolean with no Specified companion, so a missing &lt;custom&gt; element reads as False.
    ''' </summary>
    Private customField As Boolean
    
    Private iconUrlField As String
    
    ''' <summary>
    ''' Holds DescribeIcon items, which serialize as repeated &lt;icons&gt; elements. It is Nothing
    ''' until assigned.
    ''' </summary>
    Private iconsField() As DescribeIcon
    
    Private labelField As String
    
    Private miniIconUrlField As String
    
    Private sobjectNameField As String
    
    Private urlField As String
    
    <System.Xml.Serialization.XmlElementAttribute("colors", Order:=0)>  _
    Public Property colors() As DescribeColor()
        Get
            Return Me.colorsField
        End Get
        Set
            Me.colorsField = value
            Me.RaisePropertyChanged("colors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property custom() As Boolean
        Get
            Return Me.customField
        End Get
        Set
            Me.customField = value
            Me.RaisePropertyChanged("custom")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property iconUrl() As String
        Get
            Return Me.iconUrlField
        End Get
        Set
            Me.iconUrlField = value
            Me.RaisePropertyChanged("iconUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("icons", Order:=3)>  _
    Public Property icons() As DescribeIcon()
        Get
            Return Me.iconsField
        End Get
        Set
            Me.iconsField = value
            Me.RaisePropertyChanged("icons")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set
            Me.labelField = value
            Me.RaisePropertyChanged("label")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property miniIconUrl() As String
        Get
            Return Me.miniIconUrlField
        End Get
        Set
            Me.miniIconUrlField = value
            Me.RaisePropertyChanged("miniIconUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' Because IsNullable is true, a Nothing value is written as an empty element marked xsi:nil.
    ''' The other string properties, which lack that setting, are simply left out of the XML when
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property sobjectName() As String
        Get
            Return Me.sobjectNameField
        End Get
        Set
            Me.sobjectNameField = value
            Me.RaisePropertyChanged("sobjectName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
            Me.RaisePropertyChanged("url")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A wrapped message contract: the body is a describeTabs element in the enterprise namespace. The
''' class declares no body members, so that element carries no children, and all the data travels in
''' the two SOAP headers.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeTabs", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeTabsRequest
    
    ''' <summary>
    ''' Sent as a SOAP header element named SessionHeader in the enterprise namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' A single header element whose children are packageVersions entries, one per array item, set
    ''' by XmlArrayItem. IsNullable false means items are written without xsi:nil markers.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Leaves both header members Nothing. Callers assign them directly through the public fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores both arguments as given. The array is a reference type, so the caller and this
    ''' message share the same PackageVersion array instance.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal PackageVersionHeader() As PackageVersion)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.PackageVersionHeader = PackageVersionHeader
    End Sub
End Class

''' <summary>
''' Wrapped response contract whose body element is describeTabsResponse. It pairs response headers
''' with the array of tab sets.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="describeTabsResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class describeTabsResponse
    
    ''' <summary>
    ''' Read from a SOAP header whose children are limitInfo entries. Each LimitInfo item in the
    ''' array corresponds to one such child.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' The only body member, at Order 0. Each DescribeTabSetResult appears as a repeated
    ''' &lt;result&gt; element, and IsNullable true allows an entry to be marked xsi:nil instead of
    ''' being dropped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)>  _
    Public result() As DescribeTabSetResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both members by reference, in the same way as the request constructor.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As DescribeTabSetResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' AnonymousType true means this type has no named schema type of its own; it serializes as the
''' inline content of its header element. The same setting is used on every header class below.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class AssignmentRuleHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable string element; a Nothing value is sent as xsi:nil rather than omitted.
    ''' </summary>
    Private assignmentRuleIdField As String
    
    ''' <summary>
    ''' Three states: True, False, or Nothing. Nothing serializes as an xsi:nil element because of
    ''' IsNullable on the property, so "not set" stays distinct from False.
    ''' </summary>
    Private useDefaultRuleField As System.Nullable(Of Boolean)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property assignmentRuleId() As String
        Get
            Return Me.assignmentRuleIdField
        End Get
        Set
            Me.assignmentRuleIdField = value
            Me.RaisePropertyChanged("assignmentRuleId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property useDefaultRule() As System.Nullable(Of Boolean)
        Get
            Return Me.useDefaultRuleField
        End Get
        Set
            Me.useDefaultRuleField = value
            Me.RaisePropertyChanged("useDefaultRule")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header with one Boolean element, updateMru. Because the field defaults to False, a new instance
''' sends updateMru false unless it is set.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class MruHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private updateMruField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property updateMru() As Boolean
        Get
            Return Me.updateMruField
        End Get
        Set
            Me.updateMruField = value
            Me.RaisePropertyChanged("updateMru")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header carrying one allowFieldTruncation flag. It follows the same always-serialized Boolean
''' pattern, so a default instance sends false.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class AllowFieldTruncationHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private allowFieldTruncationField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property allowFieldTruncation() As Boolean
        Get
            Return Me.allowFieldTruncationField
        End Get
        Set
            Me.allowFieldTruncationField = value
            Me.RaisePropertyChanged("allowFieldTruncation")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header with a single disableFeedTracking Boolean. It is written on every serialization,
''' defaulting to False.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class DisableFeedTrackingHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private disableFeedTrackingField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property disableFeedTracking() As Boolean
        Get
            Return Me.disableFeedTrackingField
        End Get
        Set
            Me.disableFeedTrackingField = value
            Me.RaisePropertyChanged("disableFeedTracking")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header with a single streamingEnabled Boolean. A default instance sends false.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class StreamingEnabledHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private streamingEnabledField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property streamingEnabled() As Boolean
        Get
            Return Me.streamingEnabledField
        End Get
        Set
            Me.streamingEnabledField = value
            Me.RaisePropertyChanged("streamingEnabled")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header with one allOrNone Boolean. The flag is always written, so omitting an explicit value is
''' the same as sending false.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class AllOrNoneHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private allOrNoneField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property allOrNone() As Boolean
        Get
            Return Me.allOrNoneField
        End Get
        Set
            Me.allOrNoneField = value
            Me.RaisePropertyChanged("allOrNone")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header holding one DebugLevel enum value. An instance left unset carries whichever DebugLevel
''' member has the value zero, and that member's XML name is what gets serialized.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class DebuggingHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private debugLevelField As DebugLevel
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property debugLevel() As DebugLevel
        Get
            Return Me.debugLevelField
        End Get
        Set
            Me.debugLevelField = value
            Me.RaisePropertyChanged("debugLevel")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header with three independent Boolean flags, written in the order triggerAutoResponseEmail,
''' triggerOtherEmail, triggerUserEmail. All three are always present, and each defaults to false.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Public Class EmailHeader
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private triggerAutoResponseEmailField As Boolean
    
    Private triggerOtherEmailField As Boolean
    
    Private triggerUserEmailField As Boolean
    
    ''' <summary>
    ''' Like every setter in this file, this one notifies after storing the value, so handlers
    ''' already see the new value when they read the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property triggerAutoResponseEmail() As Boolean
        Get
            Return Me.triggerAutoResponseEmailField
        End Get
        Set
            Me.triggerAutoResponseEmailField = value
            Me.RaisePropertyChanged("triggerAutoResponseEmail")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property triggerOtherEmail() As Boolean
        Get
            Return Me.triggerOtherEmailField
        End Get
        Set
            Me.triggerOtherEmailField = value
            Me.RaisePropertyChanged("triggerOtherEmail")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property triggerUserEmail() As Boolean
        Get
            Return Me.triggerUserEmailField
        End Get
        Set
            Me.triggerUserEmailField = value
            Me.RaisePropertyChanged("triggerUserEmail")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy pattern as the other classes. A handler detached concurrently cannot be
    ''' invoked through a stale null check.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
