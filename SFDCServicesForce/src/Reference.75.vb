' Defines XML-serializable record, result and option types, plus the message contracts that carry
' them in the create and update SOAP calls. Request contracts hold header objects and an array of
' sObject records in the body, while response contracts carry a DebuggingInfo header, an array of
' LimitInfo entries and an array of SaveResult entries, each of which may hold Error entries.
' Every property setter stores its value and then calls RaisePropertyChanged with the property's
' own name. Nullable value fields are sent only when their matching Specified flag is True.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml



''' <summary>
''' A record type in the sobject namespace that derives from sObject, so it can sit in the sObjects
''' arrays of the request contracts below. Several members come in pairs: a related object and its
''' Id string (CreatedBy and CreatedById, Event and EventId, Relation and RelationId, LastModifiedBy
''' and LastModifiedById). Nothing here keeps a pair consistent, so setting CreatedBy leaves
''' CreatedById unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AcceptedEventRelation
    Inherits sObject
    
    ''' <summary>
    ''' Holds the related User object, while createdByIdField holds only its Id string; the two are
    ''' independent.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Nullable date paired with createdDateFieldSpecified; the value alone does not decide
    ''' whether the element is written.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private eventField As [Event]
    
    Private eventIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private relationField As Name
    
    Private relationIdField As String
    
    Private respondedDateField As System.Nullable(Of Date)
    
    Private respondedDateFieldSpecified As Boolean
    
    Private responseField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil instead of
    ''' being left out. Order 0 places it first among this class's elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' RaisePropertyChanged comes from the sObject base class. The string passed must match
            ' the property name exactly, because listeners compare on that text.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values 0 to 14 run without gaps across the serialized properties and fix the sequence
    ''' in which elements are written. The Specified flags carry no Order because they are never
    ''' serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlSerializer pairs a Boolean named xxxSpecified with property xxx. For example, if
    ''' CreatedDate is assigned while CreatedDateSpecified stays False, no CreatedDate element is
    ''' written at all. When a message containing CreatedDate is read, the serializer sets this flag
    ''' to True. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because Event is a Visual Basic keyword. The notification string is
    ''' plain "Event", without brackets, so it matches the name listeners see.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property [Event]() As [Event]
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
            Me.RaisePropertyChanged("Event")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property EventId() As String
        Get
            Return Me.eventIdField
        End Get
        Set
            Me.eventIdField = value
            Me.RaisePropertyChanged("EventId")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable(Of Boolean) allows three states. If IsDeletedSpecified is True and the value is
    ''' Nothing, the element is written as nil. If the flag is False, the element is omitted
    ''' whatever the value is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing rule as CreatedDateSpecified: it controls whether IsDeleted is emitted at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of LastModifiedById; assigning one does not fill in the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when a LastModifiedDate element is read; set it to True
    ''' yourself before sending a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as Name; the paired RelationId string is kept separately and is not derived from this
    ''' object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Relation() As Name
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
            Me.RaisePropertyChanged("Relation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property RelationId() As String
        Get
            Return Me.relationIdField
        End Get
        Set
            Me.relationIdField = value
            Me.RaisePropertyChanged("RelationId")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only when RespondedDateSpecified is True, following the same rule as the other date
    ''' fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property RespondedDate() As System.Nullable(Of Date)
        Get
            Return Me.respondedDateField
        End Get
        Set
            Me.respondedDateField = value
            Me.RaisePropertyChanged("RespondedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RespondedDateSpecified() As Boolean
        Get
            Return Me.respondedDateFieldSpecified
        End Get
        Set
            Me.respondedDateFieldSpecified = value
            Me.RaisePropertyChanged("RespondedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string with IsNullable true, so Nothing produces a nil element rather than no
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Response() As String
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("Response")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 14 is the last position, so this element is written after all the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class

''' <summary>
''' Derives from sObject but declares no typed fields. Every child element in the sobject namespace
''' is captured as a raw XmlElement, so callers must find values by element name and read their text
''' themselves. Child elements in other namespaces are not matched by this attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AggregateResult
    Inherits sObject
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Nothing is checked or converted here. The array holds whatever elements were read, and it is
    ''' written back unchanged, in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com", Order:=0)>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
            Me.RaisePropertyChanged("Any")
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType means the XML type has no name of its own in the schema. This class does not
''' derive from sObject, so it declares its own PropertyChanged event and RaisePropertyChanged
''' method.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class DebuggingInfo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private debugLogField As String
    
    ''' <summary>
    ''' IsNullable is not set, so a Nothing debugLog is omitted from the XML instead of being
    ''' written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property debugLog() As String
        Get
            Return Me.debugLogField
        End Get
        Set
            Me.debugLogField = value
            Me.RaisePropertyChanged("debugLog")
        End Set
    End Property
    
    ''' <summary>
    ''' Backs INotifyPropertyChanged. Each setter in this class reports through
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work on instances that
    ''' nobody observes. The method is Protected so that subclasses can reuse it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes the outcome for one record in the result arrays of createResponse and updateResponse:
''' a success flag, an Id and any errors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class SaveResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' XmlElement on an array writes each Error as its own sibling errors element, with no wrapping
    ''' element. A Nothing or empty array writes no errors elements at all.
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
    ''' IsNullable true means a Nothing id is still written, as a nil element.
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
    ''' A plain Boolean with no Specified flag, so it is always written. Its default is False, so a
    ''' SaveResult built in code reports failure until success is set.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Brackets are needed because Error is a Visual Basic keyword. This type appears as the element
''' type of the errors arrays in SaveResult and UpsertResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class [Error]
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private fieldsField() As String
    
    Private messageField As String
    
    Private statusCodeField As StatusCode
    
    ''' <summary>
    ''' Each string is written as a separate fields element. Because IsNullable is true, a Nothing
    ''' entry in the array is written as a nil element instead of being skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fields", IsNullable:=true, Order:=0)>  _
    Public Property fields() As String()
        Get
            Return Me.fieldsField
        End Get
        Set
            Me.fieldsField = value
            Me.RaisePropertyChanged("fields")
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable, a Nothing message is left out of the XML entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property statusCode() As StatusCode
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A wrapped message contract: the body members are placed inside a create element, and each
''' MessageHeader field becomes its own SOAP header. These are public fields with no change
''' notification, unlike the data classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="create", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class createRequest
    
    ''' <summary>
    ''' Each header field is independent, and any of them may be left as Nothing by the caller.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AssignmentRuleHeader As AssignmentRuleHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    ''' <summary>
    ''' Serialized as a single header element with one packageVersions child per array item.
    ''' IsNullable false means Nothing entries are not written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    ''' <summary>
    ''' Order 0 is the only body member. Each array entry becomes a sibling sObjects element inside
    ''' the create wrapper, written in array order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
    Public sObjects() As sObject
    
    ''' <summary>
    ''' The parameterless constructor lets the message contract be created before its fields are
    ''' filled in one by one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns each argument to the field of the same name, one to one. Arguments are positional in
    ''' declaration order, so swapping two header arguments of different types will not compile
    ''' under Option Strict.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal sObjects() As sObject)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AssignmentRuleHeader = AssignmentRuleHeader
        Me.MruHeader = MruHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.EmailHeader = EmailHeader
        Me.sObjects = sObjects
    End Sub
End Class

''' <summary>
''' The reply counterpart of createRequest, wrapped in a createResponse element. It carries
''' debugging and limit information as headers and the outcomes as the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="createResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class createResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    ''' <summary>
    ''' Written as one header whose children are limitInfo elements, one per array entry.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    ''' <summary>
    ''' Each SaveResult is read from a separate result element in the body; nothing here ties an
    ''' entry to a particular sObject sent in the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As SaveResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the three arguments unchanged; no validation or copying is done.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As SaveResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' An anonymous header type carrying two Boolean options. In the contracts here it is referenced
''' only by updateRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class OwnerChangeOptions
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private transferAttachmentsField As Boolean
    
    Private transferOpenActivitiesField As Boolean
    
    ''' <summary>
    ''' A plain Boolean with no Specified flag, so it is always written. The default False is sent
    ''' unless the caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transferAttachments() As Boolean
        Get
            Return Me.transferAttachmentsField
        End Get
        Set
            Me.transferAttachmentsField = value
            Me.RaisePropertyChanged("transferAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property transferOpenActivities() As Boolean
        Get
            Return Me.transferOpenActivitiesField
        End Get
        Set
            Me.transferOpenActivitiesField = value
            Me.RaisePropertyChanged("transferOpenActivities")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same headers and body as createRequest, plus an OwnerChangeOptions header, and uses an
''' update wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="update", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class updateRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public SessionHeader As SessionHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AssignmentRuleHeader As AssignmentRuleHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public MruHeader As MruHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllowFieldTruncationHeader As AllowFieldTruncationHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DisableFeedTrackingHeader As DisableFeedTrackingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public StreamingEnabledHeader As StreamingEnabledHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public AllOrNoneHeader As AllOrNoneHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingHeader As DebuggingHeader
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("packageVersions", IsNullable:=false)>  _
    Public PackageVersionHeader() As PackageVersion
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public EmailHeader As EmailHeader
    
    ''' <summary>
    ''' Left as Nothing unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public OwnerChangeOptions As OwnerChangeOptions
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
    Public sObjects() As sObject
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' OwnerChangeOptions is the eleventh parameter, placed just before sObjects. That gives this
    ''' constructor twelve arguments against createRequest's eleven, so calls cannot be copied
    ''' between the two unchanged.
    ''' </summary>
    Public Sub New(ByVal SessionHeader As SessionHeader, ByVal AssignmentRuleHeader As AssignmentRuleHeader, ByVal MruHeader As MruHeader, ByVal AllowFieldTruncationHeader As AllowFieldTruncationHeader, ByVal DisableFeedTrackingHeader As DisableFeedTrackingHeader, ByVal StreamingEnabledHeader As StreamingEnabledHeader, ByVal AllOrNoneHeader As AllOrNoneHeader, ByVal DebuggingHeader As DebuggingHeader, ByVal PackageVersionHeader() As PackageVersion, ByVal EmailHeader As EmailHeader, ByVal OwnerChangeOptions As OwnerChangeOptions, ByVal sObjects() As sObject)
        MyBase.New
        Me.SessionHeader = SessionHeader
        Me.AssignmentRuleHeader = AssignmentRuleHeader
        Me.MruHeader = MruHeader
        Me.AllowFieldTruncationHeader = AllowFieldTruncationHeader
        Me.DisableFeedTrackingHeader = DisableFeedTrackingHeader
        Me.StreamingEnabledHeader = StreamingEnabledHeader
        Me.AllOrNoneHeader = AllOrNoneHeader
        Me.DebuggingHeader = DebuggingHeader
        Me.PackageVersionHeader = PackageVersionHeader
        Me.EmailHeader = EmailHeader
        Me.OwnerChangeOptions = OwnerChangeOptions
        Me.sObjects = sObjects
    End Sub
End Class

''' <summary>
''' Has the same fields as createResponse apart from its wrapper name, so code that reads result
''' arrays can handle both kinds of response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="updateResponse", WrapperNamespace:="urn:enterprise.soap.sforce.com", IsWrapped:=true)>  _
Public Class updateResponse
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
    Public DebuggingInfo As DebuggingInfo
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:enterprise.soap.sforce.com"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("limitInfo", IsNullable:=false)>  _
    Public LimitInfoHeader() As LimitInfo
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:enterprise.soap.sforce.com", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("result")>  _
    Public result() As SaveResult
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the three arguments directly, in the same way as the createResponse constructor.
    ''' </summary>
    Public Sub New(ByVal DebuggingInfo As DebuggingInfo, ByVal LimitInfoHeader() As LimitInfo, ByVal result() As SaveResult)
        MyBase.New
        Me.DebuggingInfo = DebuggingInfo
        Me.LimitInfoHeader = LimitInfoHeader
        Me.result = result
    End Sub
End Class

''' <summary>
''' Differs from SaveResult by the leading created flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:enterprise.soap.sforce.com")>  _
Public Class UpsertResult
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private createdField As Boolean
    
    Private errorsField() As [Error]
    
    Private idField As String
    
    Private successField As Boolean
    
    ''' <summary>
    ''' created takes Order 0, which moves errors, id and success to Orders 1 to 3 compared with
    ''' SaveResult. Like success, it has no Specified flag and defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property created() As Boolean
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
            Me.RaisePropertyChanged("created")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("errors", Order:=1)>  _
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
    ''' Written as a nil element when it is Nothing, as in SaveResult.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' Does nothing when no handler is attached, so the setters can be used on instances that
    ''' nobody observes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
