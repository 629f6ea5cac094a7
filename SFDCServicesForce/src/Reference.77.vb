Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class EmptyRecycleBinResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Set from the repeated "errors" elements in the reply; stays Nothing when the reply carries
    ''' none.
    ''' </summary>
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes each item as its own sibling "errors" element with no
    ''' wrapper element, so three errors become three consecutive errors elements. Order:=0 places
    ''' them before id and success, and the order must match the schema sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing id as an empty element marked xsi:nil="true" instead of
    ''' dropping it, so the element is always present between errors and success.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean is a value type with no matching Specified flag, so success is always written; an
    ''' instance that was never assigned sends False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is part of INotifyPropertyChanged; the setters raise it with the property name as
    ''' the argument.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event after the field has been assigned, so handlers that read the property get
    ''' the new value. It fires on every set, even when the value is unchanged. With no subscribers,
    ''' RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="emptyRecycleBin", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Partial Public Class emptyRecycleBinRequest
    
    ''' <summary>
    ''' A MessageHeaderAttribute field travels as a SOAP header, not inside the emptyRecycleBin
    ''' wrapper, and its element is placed in the given namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' The only body member: with IsWrapped:=true it sits inside an emptyRecycleBin element, and
    ''' XmlElementAttribute("ids") writes one ids element per string. For example, two ids give two
    ''' sibling ids elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ids")>  _
    Public ids() As String
    
    ''' <summary>
    ''' WCF and XmlSerializer need a parameterless constructor to create the message on
    ''' deserialization; every field then starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as is; changes the caller makes to the array later are
    ''' visible in the message until it is serialized.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal ids() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.ids = ids
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="emptyRecycleBinResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class emptyRecycleBinResponse
    
    ''' <summary>
    ''' Header that holds an array: XmlArrayItemAttribute names each item element "limitInfo" inside
    ''' the header element, and IsNullable:=false means items are never written as nil.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each result element is read as an EmptyRecycleBinResult, in the order the reply lists them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As EmptyRecycleBinResult
    
    ''' <summary>
    ''' Parameterless constructor used when WCF builds the response from the incoming reply.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built by hand from both parts, for example in tests or when relaying a
    ''' reply.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As EmptyRecycleBinResult)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class QueryOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the value even when it will not be sent; whether it reaches the wire depends on
    ''' batchSizeFieldSpecified.
    ''' </summary>
    Private batchSizeField As Integer
    
    ''' <summary>
    ''' Defaults to False, so a new QueryOptions sends no batchSize element at all.
    ''' </summary>
    Private batchSizeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlSerializer writes this element only when batchSizeSpecified is True. For example,
    ''' batchSize = 500 with batchSizeSpecified left False sends an empty QueryOptions header, so
    ''' callers must set both. On reading, the serializer sets batchSizeSpecified to True when the
    ''' element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property batchSize() As Integer
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
            Me.RaisePropertyChanged("batchSize")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps the flag out of the XML; the serializer still reads it by its name
    ''' pattern (member name plus "Specified") to decide whether batchSize is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property batchSizeSpecified() As Boolean
        Get
            Return Me.batchSizeFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own change notification, separate from batchSize, so an
            ' observer of batchSize alone will not see it toggle.
            Me.batchSizeFieldSpecified = value
            Me.RaisePropertyChanged("batchSizeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="retrieve", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class retrieveRequest
    
    ''' <summary>
    ''' Headers of the retrieve call; each non-empty header field becomes a separate SOAP header
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    ''' <summary>
    ''' The QueryOptions class above, sent as a header; its batchSize element appears only if
    ''' batchSizeSpecified is True.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public QueryOptions As QueryOptions
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    ''' <summary>
    ''' Array header: each PackageVersion is written as a "packageVersions" item element inside the
    ''' PackageVersionHeader element.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Body members are written in Order: fieldList, then sObjectType, then the ids elements, all
    ''' inside the retrieve wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0)>  _
    Public fieldList As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=1)>  _
    Public sObjectType As String
    
    ''' <summary>
    ''' Flattened array: each id becomes its own ids element after sObjectType, with no enclosing
    ''' list element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("ids")>  _
    Public ids() As String
    
    ''' <summary>
    ''' Parameterless constructor that WCF needs to create the message; all headers and body fields
    ''' start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns every header and body field in one call. Passing Nothing for a header leaves that
    ''' field empty; the arrays are stored by reference.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal QueryOptions As QueryOptions, ByVal MruHeader As MruHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal fieldList As String, ByVal sObjectType As String, ByVal ids() As String)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.QueryOptions = QueryOptions
        Me.MruHeader = MruHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.fieldList = fieldList
        Me.sObjectType = sObjectType
        Me.ids = ids
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class retrieveResponse
    
    ''' <summary>
    ''' Limit information comes back as a header array of "limitInfo" items, read independently of
    ''' the result body.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' IsNullable:=true keeps a Nothing entry as a nil result element, so the array keeps its
    ''' length and positions. For example, three requested ids where the second is not found can
    ''' still come back as three entries, with Nothing at index 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result", IsNullable:=true)>  _
    Public result() As sObject
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a response from a limits array and a results array, storing both references
    ''' unchanged.
    ''' </summary>
    Public Sub New(ByVal LimitInfoHeader() As LimitInfo, ByVal result() As sObject)
        MyBase.New
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessSubmitRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ProcessWorkitemRequest)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class ProcessRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by both subclasses; serialized before any subclass element.
    ''' </summary>
    Private commentsField As String
    
    Private nextApproverIdsField() As String
    
    ''' <summary>
    ''' XmlIncludeAttribute on this class lets an array typed ProcessRequest hold
    ''' ProcessSubmitRequest or ProcessWorkitemRequest instances; each is written with an xsi:type
    ''' attribute naming the subclass so the reader knows which one it is. A Nothing comments value
    ''' is sent as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
            Me.RaisePropertyChanged("comments")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated nextApproverIds elements, one per id. IsNullable:=true writes a Nothing entry as a
    ''' nil element rather than skipping it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("nextApproverIds", IsNullable:=true, Order:=1)>  _
    Public Property nextApproverIds() As String()
        Get
            Return Me.nextApproverIdsField
        End Get
        Set
            Me.nextApproverIdsField = value
            Me.RaisePropertyChanged("nextApproverIds")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class ProcessWorkitemRequest
    Inherits ProcessRequest
    
    ''' <summary>
    ''' Both fields are serialized after the inherited comments and nextApproverIds elements,
    ''' because XmlSerializer writes base class members first.
    ''' </summary>
    Private actionField As String
    
    Private workitemIdField As String
    
    ''' <summary>
    ''' Order:=0 counts within this class only, so the full element order is comments,
    ''' nextApproverIds, action, workitemId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property action() As String
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
            Me.RaisePropertyChanged("action")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the inherited RaisePropertyChanged, which is Protected so subclasses can raise the base
    ''' class event.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property workitemId() As String
        Get
            Return Me.workitemIdField
        End Get
        Set
            Me.workitemIdField = value
            Me.RaisePropertyChanged("workitemId")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class ProcessSubmitRequest
    Inherits ProcessRequest
    
    ''' <summary>
    ''' Only member this subclass adds; written after the base class elements.
    ''' </summary>
    Private objectIdField As String
    
    ''' <summary>
    ''' Unlike several base elements this one has no IsNullable, so a Nothing objectId produces no
    ''' element rather than a nil one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property objectId() As String
        Get
            Return Me.objectIdField
        End Get
        Set
            Me.objectIdField = value
            Me.RaisePropertyChanged("objectId")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class ProcessResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Filled in from the reply; each field maps to one element in the Order given on its property.
    ''' </summary>
    Private actorIdsField() As String
    
    Private entityIdField As String
    
    Private errorsField() As [Error]
    
    Private instanceIdField As String
    
    Private instanceStatusField As String
    
    Private newWorkitemIdsField() As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' Flattened array of actorIds elements; without IsNullable, Nothing entries are not written as
    ''' nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("actorIds", Order:=0)>  _
    Public Property actorIds() As String()
        Get
            Return Me.actorIdsField
        End Get
        Set
            Me.actorIdsField = value
            Me.RaisePropertyChanged("actorIds")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable elements such as entityId are sent as nil when Nothing and read back as Nothing
    ''' from a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property entityId() As String
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
            Me.RaisePropertyChanged("entityId")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated errors elements; when success is True the reply may contain none, leaving this
    ''' property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=2)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property instanceId() As String
        Get
            Return Me.instanceIdField
        End Get
        Set
            Me.instanceIdField = value
            Me.RaisePropertyChanged("instanceId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property instanceStatus() As String
        Get
            Return Me.instanceStatusField
        End Get
        Set
            Me.instanceStatusField = value
            Me.RaisePropertyChanged("instanceStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true on the array keeps Nothing entries as nil elements, preserving positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("newWorkitemIds", IsNullable:=true, Order:=5)>  _
    Public Property newWorkitemIds() As String()
        Get
            Return Me.newWorkitemIdsField
        End Get
        Set
            Me.newWorkitemIdsField = value
            Me.RaisePropertyChanged("newWorkitemIds")
        End Set
    End Property
    
    ''' <summary>
    ''' Value type with no Specified flag, so success is always written; it reads as False when the
    ''' element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that sets the property, including the thread doing
    ''' deserialization.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="process", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class processRequest1
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so this class could not be named
    ''' processRequest next to the ProcessRequest data class above. Its headers are each written as
    ''' separate SOAP header elements when set.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    ''' <summary>
    ''' Array header written as a PackageVersionHeader element with one "packageVersions" child per
    ''' item.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Typed as the base ProcessRequest; the elements may be ProcessSubmitRequest or
    ''' ProcessWorkitemRequest instances mixed in one array, each tagged with xsi:type when written.
    ''' Each becomes an actions element inside the process wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("actions")>  _
    Public actions() As ProcessRequest
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores every header and the actions array by reference; any header passed as Nothing is left
    ''' unset.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal actions() As ProcessRequest)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.actions = actions
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="processResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class processResponse
    
    ''' <summary>
    ''' Response header read separately from the body; stays Nothing when the reply carries no
    ''' DebuggingInfo header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each result element is read as a ProcessResult, in the order the reply lists them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As ProcessResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a response from its two headers and result array, storing each reference unchanged.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As ProcessResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class LeadConvert
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One LeadConvert describes a single conversion; several are sent together in
    ''' convertLeadRequest.leadConverts.
    ''' </summary>
    Private accountIdField As String
    
    Private contactIdField As String
    
    Private convertedStatusField As String
    
    ''' <summary>
    ''' The Boolean fields have no Specified flag, so each is always serialized; one left unassigned
    ''' is sent as False, not omitted.
    ''' </summary>
    Private doNotCreateOpportunityField As Boolean
    
    Private leadIdField As String
    
    Private opportunityNameField As String
    
    Private overwriteLeadSourceField As Boolean
    
    Private ownerIdField As String
    
    Private sendNotificationEmailField As Boolean
    
    ''' <summary>
    ''' Nullable string elements such as accountId are sent as nil elements when Nothing, so the
    ''' element is still present in Order position 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property accountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            Me.RaisePropertyChanged("accountId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property contactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable here, so a Nothing convertedStatus leaves the element out entirely, unlike
    ''' accountId and contactId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property convertedStatus() As String
        Get
            Return Me.convertedStatusField
        End Get
        Set
            Me.convertedStatusField = value
            Me.RaisePropertyChanged("convertedStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' Always sent; the default False is written explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property doNotCreateOpportunity() As Boolean
        Get
            Return Me.doNotCreateOpportunityField
        End Get
        Set
            Me.doNotCreateOpportunityField = value
            Me.RaisePropertyChanged("doNotCreateOpportunity")
        End Set
    End Property
    
    ''' <summary>
    ''' Not nullable: a Nothing leadId produces no leadId element at Order position 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property leadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
            Me.RaisePropertyChanged("leadId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property opportunityName() As String
        Get
            Return Me.opportunityNameField
        End Get
        Set
            Me.opportunityNameField = value
            Me.RaisePropertyChanged("opportunityName")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as False unless set, like the other Boolean fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property overwriteLeadSource() As Boolean
        Get
            Return Me.overwriteLeadSourceField
        End Get
        Set
            Me.overwriteLeadSourceField = value
            Me.RaisePropertyChanged("overwriteLeadSource")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property ownerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("ownerId")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element in the sequence (Order:=8); always written because Boolean has no Specified
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property sendNotificationEmail() As Boolean
        Get
            Return Me.sendNotificationEmailField
        End Get
        Set
            Me.sendNotificationEmailField = value
            Me.RaisePropertyChanged("sendNotificationEmail")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires after each assignment; the event is raised even when the new value equals the old one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Partial Public Class LeadConvertResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Filled in from the reply; one LeadConvertResult comes back per converted lead.
    ''' </summary>
    Private accountIdField As String
    
    Private contactIdField As String
    
    Private errorsField() As [Error]
    
    Private leadIdField As String
    
    Private opportunityIdField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' Nullable id elements arrive as nil when the reply has no value, and are read back as
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property accountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            Me.RaisePropertyChanged("accountId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property contactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated errors elements at Order position 2; Nothing when the reply has no errors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=2)>  _
    Public Property errors() As [Error]()
        Get
            Return Me.errorsField
        End Get
        Set
            Me.errorsField = value
            Me.RaisePropertyChanged("errors")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property leadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
            Me.RaisePropertyChanged("leadId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property opportunityId() As String
        Get
            Return Me.opportunityIdField
        End Get
        Set
            Me.opportunityIdField = value
            Me.RaisePropertyChanged("opportunityId")
        End Set
    End Property
    
    ''' <summary>
    ''' Value type read from its element; stays False when the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            Me.RaisePropertyChanged("success")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification pattern as the other data classes: assign first, then raise with the
    ''' property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="convertLead", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class convertLeadRequest
    
    ''' <summary>
    ''' Same header set as processRequest1; each field becomes a SOAP header in the given namespace
    ''' when set.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    ''' <summary>
    ''' Flattened array: each LeadConvert becomes its own leadConverts element inside the
    ''' convertLead wrapper, with its fields written in their Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("leadConverts")>  _
    Public leadConverts() As LeadConvert
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all headers and the leadConverts array in one call; fields passed as Nothing stay
    ''' unset.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal leadConverts() As LeadConvert)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        ' The array is stored by reference, so later changes to its elements by the caller are
        ' sent with the message.
        Me.leadConverts = leadConverts
    End Sub
End Class
