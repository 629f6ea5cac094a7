' Defines five data classes that carry records between this program and a SOAP service through
' XmlSerializer: a poll choice, a like, a comment, an event relation and an event feed item. Each
' class derives from sObject and exposes its values as properties backed by private fields, and
' every setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's name. The Order values on the XmlElement attributes fix the element sequence in the
' XML. Each Nullable or Date value is paired with an XmlIgnore'd Specified flag, which the
' serializer reads to decide whether that element is written at all. A caller building a record to
' send must therefore set both the value and its flag.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime formatters copy every private field, including the Specified flags,
''' and DebuggerStepThrough makes the debugger step over these accessors. The XmlType namespace
''' qualifies this type's elements, so it has to match the service's schema; if it does not,
''' incoming elements are not matched and the properties keep their defaults.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedPollChoice
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Backing store for ChoiceBody. It is Nothing until it is assigned or read from XML, and
    ''' because the property is marked IsNullable, Nothing is written as a nil element rather than
    ''' being left out.
    ''' </summary>
    Private choiceBodyField As String
    
    ''' <summary>
    ''' Holds a nested User record rather than an identifier. CreatedById holds the identifier, and
    ''' the two are stored independently, so setting one never updates the other.
    ''' </summary>
    Private createdByField As SFDCService.sForce.User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable, so a missing date is Nothing rather than the default Date value. Whether it is
    ''' sent depends on createdDateFieldSpecified, not on whether it has a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts as False, so a new object leaves CreatedDate out of its XML even after CreatedDate is
    ''' assigned. It stays out until CreatedDateSpecified is also set to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedItemIdField As String
    
    ''' <summary>
    ''' A child query result rather than a plain list. It has no Specified flag because it is a
    ''' reference type, so Nothing is written as a nil element instead of being skipped.
    ''' </summary>
    Private feedPollVotesField As SFDCService.sForce.QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Because of its Specified flag, a Position of zero is still written once PositionSpecified is
    ''' True, so zero and absent stay distinct on the wire.
    ''' </summary>
    Private positionField As System.Nullable(Of Integer)
    
    Private positionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 puts this first among the class's elements. Once any member of a class carries an
    ''' Order, the serializer requires every serialized member to carry one, so a new property here
    ''' needs an Order and the numbers after it may need shifting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ChoiceBody() As String
        Get
            Return Me.choiceBodyField
        End Get
        Set
            Me.choiceBodyField = value
            ' The notification is raised after the field is written, so a listener that reads the
            ' property sees the new value. It fires on every assignment, even when the value is
            ' unchanged, because no comparison is made first.
            Me.RaisePropertyChanged("ChoiceBody")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable set, assigning Nothing writes an element marked xsi:nil instead of dropping
    ''' it. This lets the receiver tell an explicit null from a field that was never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As SFDCService.sForce.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    ''' Order counts only serialized members. The Specified properties carry XmlIgnore and take no
    ''' number, which is why the numbers go straight from 3 here to 4 on FeedItemId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' XmlSerializer looks for a Boolean property named after the element plus Specified. When
    ''' writing, False suppresses the CreatedDate element entirely; when reading, the serializer
    ''' sets it to True if the element was present. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' The flag raises its own name, separate from CreatedDate, so changing the value and
            ' changing the flag produce two distinct notifications.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries related vote records as a nested QueryResult. The serializer writes and reads it
    ''' using whatever XML mapping QueryResult itself declares.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property FeedPollVotes() As SFDCService.sForce.QueryResult
        Get
            Return Me.feedPollVotesField
        End Get
        Set
            Me.feedPollVotesField = value
            Me.RaisePropertyChanged("FeedPollVotes")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Boolean, so the value can be Nothing, False or True. Together with
    ''' IsDeletedSpecified and IsNullable, a sent False is distinct both from an omitted element and
    ''' from a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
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
    ''' Example: Position = 2 with PositionSpecified = True writes the element with value 2.
    ''' Position = 2 with PositionSpecified left False writes nothing for it. Position = Nothing
    ''' with PositionSpecified = True writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Position() As System.Nullable(Of Integer)
        Get
            Return Me.positionField
        End Get
        Set
            Me.positionField = value
            Me.RaisePropertyChanged("Position")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PositionSpecified() As Boolean
        Get
            ' After deserialization this reports whether a Position element was present in the
            ' incoming XML, which is the only way to tell a missing element from one that is
            ' present but nil.
            Return Me.positionFieldSpecified
        End Get
        Set
            Me.positionFieldSpecified = value
            Me.RaisePropertyChanged("PositionSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Same structure as FeedPollChoice, but Order starts again at 0, because the numbering is scoped
''' to each class and not shared across the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedLike
    Inherits SFDCService.sForce.sObject
    
    Private createdByField As SFDCService.sForce.User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' An identifier string only. Unlike CreatedBy and InsertedBy, it has no companion object field
    ''' in this class.
    ''' </summary>
    Private feedEntityIdField As String
    
    ''' <summary>
    ''' A separate string from feedEntityIdField. The class stores each as given and never checks
    ''' whether the two agree.
    ''' </summary>
    Private feedItemIdField As String
    
    ''' <summary>
    ''' Like createdByField, this is a User object, and insertedByIdField holds its identifier
    ''' without any link between them.
    ''' </summary>
    Private insertedByField As SFDCService.sForce.User
    
    Private insertedByIdField As String
    
    ''' <summary>
    ''' Paired with isDeletedFieldSpecified below, so reading XML that lacks the element leaves this
    ''' Nothing and the flag False.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' CreatedBy is first here (Order 0), whereas in FeedPollChoice ChoiceBody comes first, so each
    ''' class keeps its own element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As SFDCService.sForce.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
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
    ''' Order 3 follows CreatedDate at 2. Renumbering changes the element order on the wire, which a
    ''' schema with a fixed sequence may reject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property FeedEntityId() As String
        Get
            Return Me.feedEntityIdField
        End Get
        Set
            Me.feedEntityIdField = value
            Me.RaisePropertyChanged("FeedEntityId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property
    
    ''' <summary>
    ''' A nested User object that is serialized as a child element. With IsNullable set, leaving it
    ''' Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property InsertedBy() As SFDCService.sForce.User
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
            Me.RaisePropertyChanged("InsertedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Must be set to True together with IsDeleted for the deletion state to be sent. Setting only
    ''' IsDeleted leaves the element out of the XML.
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
End Class

''' <summary>
''' Unlike FeedLike, this class types CreatedBy as Name while InsertedBy stays User, so creator data
''' copied between these classes needs a matching type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedComment
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Free text with no length or content check in the setter. Whatever is assigned is stored and
    ''' serialized as is.
    ''' </summary>
    Private commentBodyField As String
    
    Private commentTypeField As String
    
    ''' <summary>
    ''' Declared as Name while insertedByField below is User. Each one serializes through its own
    ''' declared type.
    ''' </summary>
    Private createdByField As SFDCService.sForce.Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts as False, as every Specified flag in this file does, so a date read from XML is the
    ''' only way this flag becomes True unless a caller sets it.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedItemIdField As String
    
    Private insertedByField As SFDCService.sForce.User
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain identifier string, serialized at Order 9 after IsDeleted. It is stored independently
    ''' of feedItemIdField.
    ''' </summary>
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    ''' <summary>
    ''' Order 0. Together with the other numbers in this class, it forms the unbroken sequence 0 to
    ''' 10 across the eleven serialized properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CommentBody() As String
        Get
            Return Me.commentBodyField
        End Get
        Set
            Me.commentBodyField = value
            Me.RaisePropertyChanged("CommentBody")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string with no validation in the setter. An empty string is written as an empty
    ''' element, while Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentType() As String
        Get
            Return Me.commentTypeField
        End Get
        Set
            Me.commentTypeField = value
            Me.RaisePropertyChanged("CommentType")
        End Set
    End Property
    
    ''' <summary>
    ''' The property type matches its Name backing field. Changing it to User would change how the
    ''' serializer maps the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedBy() As SFDCService.sForce.Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property InsertedBy() As SFDCService.sForce.User
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
            Me.RaisePropertyChanged("InsertedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8 sits between InsertedById and ParentId. The IsDeletedSpecified flag below carries no
    ''' Order because it is ignored by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 is the last number in this class, so a property appended after it takes 11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
            Me.RaisePropertyChanged("RelatedRecordId")
        End Set
    End Property
End Class

''' <summary>
''' Carries five Specified flags, four for dates plus one for IsDeleted, and all of them start as
''' False. A caller sending any of those values must set the matching flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EventRelation
    Inherits SFDCService.sForce.sObject
    
    Private createdByField As SFDCService.sForce.User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as Event. The property that exposes it is written in brackets because Event is a
    ''' Visual Basic keyword.
    ''' </summary>
    Private eventField As SFDCService.sForce.Event
    
    Private eventIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As SFDCService.sForce.User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Unlike FeedLike, FeedComment and FeedPollChoice, this class also tracks a last-modified
    ''' date, with its own Specified flag.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Name object, while createdByField and lastModifiedByField are User objects. Each
    ''' serializes through its declared type.
    ''' </summary>
    Private relationField As SFDCService.sForce.Name
    
    Private relationIdField As String
    
    ''' <summary>
    ''' Nullable date whose presence in the XML is controlled by respondedDateFieldSpecified,
    ''' independently of the other date fields.
    ''' </summary>
    Private respondedDateField As System.Nullable(Of Date)
    
    Private respondedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain strings for the response and the status. The setters do not validate them, and neither
    ''' field is kept consistent with the other by this class.
    ''' </summary>
    Private responseField As String
    
    Private statusField As String
    
    ''' <summary>
    ''' Another Nullable date paired with a flag. It is independent of lastModifiedDateField, and
    ''' the class does not compare or sync the two.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As SFDCService.sForce.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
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
    ''' The brackets let the keyword serve as a property name. The serialized element name and the
    ''' notification string are both plain Event, because the brackets are not part of the
    ''' identifier.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property [Event]() As SFDCService.sForce.Event
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
            Me.RaisePropertyChanged("Event")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored separately from the Event object above. Assigning an Event does not fill this
    ''' identifier, and assigning this identifier does not fill the Event.
    ''' </summary>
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
    ''' Order 6 follows IsDeleted at 5. The numbering resumes after the IsDeletedSpecified flag,
    ''' which takes no number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As SFDCService.sForce.User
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
    ''' Sent only when LastModifiedDateSpecified is True. A caller that sets only this value gets no
    ''' element in the output.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Relation() As SFDCService.sForce.Name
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
    ''' Example: reading a record whose XML has no RespondedDate element leaves RespondedDate as
    ''' Nothing and RespondedDateSpecified as False. A record that carries the element sets both.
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
    ''' Order 13, just before SystemModstamp at 14, which is the last serialized property in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' The last of this class's five flags. Like the others, it is raised as its own property name
    ''' when changed.
    ''' </summary>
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
End Class

''' <summary>
''' The largest of the five classes, with 25 serialized properties ordered 0 to 24 and seven
''' Specified flags. It also holds raw file bytes and three nested query results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EventFeed
    Inherits SFDCService.sForce.sObject
    
    Private bodyField As String
    
    ''' <summary>
    ''' A count stored as it was sent. Nothing keeps it in step with the number of records in
    ''' feedCommentsField.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The byte array is held by reference, so the property returns and stores this same array. A
    ''' caller that changes the array's elements after assigning it changes what will be serialized,
    ''' and no notification is raised for that change.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' Stored separately from contentDataField. The setter does not compare it with the array's
    ''' length.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private createdByField As SFDCService.sForce.Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three separate child result sets for comments, likes and tracked changes. Each is Nothing
    ''' until it is assigned or read, and none has a Specified flag.
    ''' </summary>
    Private feedCommentsField As SFDCService.sForce.QueryResult
    
    Private feedLikesField As SFDCService.sForce.QueryResult
    
    Private feedTrackedChangesField As SFDCService.sForce.QueryResult
    
    ''' <summary>
    ''' Unlike FeedLike and FeedComment, this class types both the creator and the inserter as Name.
    ''' </summary>
    Private insertedByField As SFDCService.sForce.Name
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like commentCountField, this is independent of the child results it describes. A QueryResult
    ''' in feedLikesField does not update it.
    ''' </summary>
    Private likeCountField As System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    Private linkUrlField As String
    
    ''' <summary>
    ''' Typed as Event, and held apart from parentIdField, which carries the identifier as a plain
    ''' string.
    ''' </summary>
    Private parentField As SFDCService.sForce.Event
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain strings for the title and the type. The property for typeField is bracketed because
    ''' Type is a keyword.
    ''' </summary>
    Private titleField As String
    
    Private typeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set
            Me.commentCountField = value
            Me.RaisePropertyChanged("CommentCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            Me.commentCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType base64Binary makes the serializer write the bytes as base64 text. Example: the
    ''' three bytes 1, 2, 3 become the text AQID. Assigning Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
    Public Property ContentData() As Byte()
        Get
            Return Me.contentDataField
        End Get
        Set
            Me.contentDataField = value
            Me.RaisePropertyChanged("ContentData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
            Me.RaisePropertyChanged("ContentDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
            Me.RaisePropertyChanged("ContentFileName")
        End Set
    End Property
    
    ''' <summary>
    ''' An integer paired with ContentSizeSpecified. A size of 0 is sent only when the flag is True;
    ''' otherwise the element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            Me.contentSizeField = value
            Me.RaisePropertyChanged("ContentSize")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            Me.contentSizeFieldSpecified = value
            Me.RaisePropertyChanged("ContentSizeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
            Me.RaisePropertyChanged("ContentType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As SFDCService.sForce.Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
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
    ''' The three child result sets take consecutive Order values 10, 11 and 12, between CreatedDate
    ''' and InsertedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FeedComments() As SFDCService.sForce.QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
            Me.RaisePropertyChanged("FeedComments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeedLikes() As SFDCService.sForce.QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
            Me.RaisePropertyChanged("FeedLikes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FeedTrackedChanges() As SFDCService.sForce.QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
            Me.RaisePropertyChanged("FeedTrackedChanges")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property InsertedBy() As SFDCService.sForce.Name
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
            Me.RaisePropertyChanged("InsertedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 15. IsDeleted and the four other Nullable values in this class each need their
    ''' Specified flag set before they appear in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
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
    ''' Example: LikeCount = 5 with LikeCountSpecified = True writes 5, while leaving the flag False
    ''' writes no LikeCount element, even though the property returns 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set
            Me.likeCountField = value
            Me.RaisePropertyChanged("LikeCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            Me.likeCountFieldSpecified = value
            Me.RaisePropertyChanged("LikeCountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent as given text. The setter does not check that it is a well-formed address.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            Me.linkUrlField = value
            Me.RaisePropertyChanged("LinkUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' A nested Event serialized as a child element at Order 19, immediately followed by ParentId
    ''' at 20.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As SFDCService.sForce.Event
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
            Me.RaisePropertyChanged("RelatedRecordId")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 22 is the last date in this class. SystemModstampSpecified follows it without a
    ''' number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 24 is the highest in this class, so a new property appended after it takes 25.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' The string passed is Type without brackets, matching the identifier the brackets
            ' escape.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
