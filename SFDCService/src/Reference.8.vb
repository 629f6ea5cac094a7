' Defines five data classes, each deriving from sObject and mapped by XmlType into the
' urn:sobject.enterprise.soap.sforce.com namespace, so that XmlSerializer can read and write them
' inside web-service messages. Each class is a flat set of private fields behind public properties
' that only store and return values, with no validation or cross-field logic. Value-type fields
' are Nullable and paired with an XmlIgnore'd Specified flag, which the serializer checks to
' decide whether to write the element, so callers must set both the value and its flag before
' sending. Records refer to one another both by Id string and by embedded object, and related
' child lists arrive as QueryResult values; the classes keep none of these links in step.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' ReportFeed holds one entry attached to a Report: text and link fields, optional file content
''' with its metadata, counters, audit stamps and three QueryResult lists. Every accessor only
''' stores and returns its value, so keeping fields consistent is left to the caller, such as
''' matching ParentId to Parent or ContentSize to ContentData. Serializable also lets the private
''' fields be captured by runtime serialization, and DebuggerStepThrough makes the debugger step
''' over these accessors.
''' </summary>
<GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 SerializableAttribute(),  _
 XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class ReportFeed
    Inherits sObject
    
    ''' <summary>
    ''' Reference-type fields such as this string have no companion flag. When the field is Nothing,
    ''' IsNullable on the property makes the serializer write an explicit nil element rather than
    ''' leave the element out.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' Wrapped in Nullable so that an absent or nil element can come back as Nothing instead of a
    ''' default such as 0.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Companion flag for commentCountField. It decides whether the element is written, whether or
    ''' not the count has a value. A new object starts with Nothing and False, so it sends no
    ''' CommentCount element at all.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raw file bytes, held as-is here. They become base64 text only during serialization, because
    ''' of the DataType on ContentData.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' Embedded creator typed as Name here, whereas Report, QueueSobject and Group type their
    ''' creator as User.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Related rows arrive as one nested QueryResult rather than a typed array, so reaching
    ''' individual entries goes through that type.
    ''' </summary>
    Private feedCommentsField As QueryResult
    
    Private feedLikesField As QueryResult
    
    Private feedTrackedChangesField As QueryResult
    
    Private insertedByField As Name
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private likeCountField As System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    Private linkUrlField As String
    
    ''' <summary>
    ''' Embedded parent Report, stored separately from parentIdField; either can be filled without
    ''' the other.
    ''' </summary>
    Private parentField As Report
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    Private typeField As String
    
    ''' <summary>
    ''' With IsNullable set, assigning Nothing does not drop the element on output: the serializer
    ''' writes Body with xsi:nil set to true. Strings have no Specified flag here to suppress it.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After reading, this can be in three states: a number; Nothing with CommentCountSpecified
    ''' True, when the element carried xsi:nil; or Nothing with the flag False, when the element was
    ''' absent. Example: assigning 4 without setting the flag means the 4 is never written.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set
            Me.commentCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag itself out of the XML. The serializer reads it when writing
    ''' CommentCount and sets it to True when it meets that element during reading. Set it to True
    ''' together with CommentCount whenever the value must be sent.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            Me.commentCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType base64Binary makes the serializer encode the array as base64 text: four characters
    ''' per three bytes, rounded up. A 5-byte array becomes 8 characters, the last of them padding.
    ''' A Nothing array is written as a nil element because of IsNullable.
    ''' </summary>
    <XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property ContentData() As Byte()
        Get
            ' Returns the stored array itself, so if a caller changes its elements, that changes
            ' what this object will serialize later.
            Return Me.contentDataField
        End Get
        Set
            ' Keeps the caller's array reference, so later edits the caller makes to that array
            ' show up here as well.
            Me.contentDataField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not derived from ContentData. Assigning a 10-byte array leaves ContentSize as Nothing and
    ''' ContentSizeSpecified as False until both are set by hand.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            Me.contentSizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for ContentSize to be written. Reading a message that has a ContentSize element
    ''' sets it to True.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            Me.contentSizeFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept apart from CreatedById. Setting this object does not fill in the Id string, so the two
    ''' can disagree if a caller sets only one.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when CreatedDateSpecified is True. The value's Kind controls the time-zone
    ''' form: the serializer writes Utc values with a Z suffix, Local values with an offset, and
    ''' Unspecified values with neither.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comments on this entry arrive as one nested QueryResult element. A Nothing value is written
    ''' as nil, not skipped.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same QueryResult shape as FeedComments and FeedLikes; none of the three lists is tied to the
    ''' counters in this class.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of InsertedBy, just as CreatedById is independent of CreatedBy.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Boolean is wrapped in Nullable so that a reader can tell False apart from missing. Only
    ''' IsDeletedSpecified separates an absent element from an explicit nil.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this stays False, IsDeleted is left out of the output even when it holds True.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-and-flag pairing as CreatedDate: set LastModifiedDateSpecified before sending.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set
            Me.likeCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for LikeCount. Nothing here ties the count to the rows in FeedLikes, so the two can
    ''' differ.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            Me.likeCountFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            Me.linkUrlField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as the Report class below. The serializer fills it when the message nests a Report
    ''' element under this name.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As Report
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String form of the parent link. Setting it does not create or change Parent.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Nullable-plus-flag pattern as the other dates. The setter accepts any value, and
    ''' SystemModstampSpecified decides whether the value is sent.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape Type, a Visual Basic keyword. The XML element name is still Type,
    ''' because no ElementName is given.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Report stores naming, description, format, owner, audit and usage dates, plus QueryResult lists
''' of attached documents, feeds and feed subscriptions. ReportFeed.Parent refers to this class,
''' while this class exposes its feeds only as a QueryResult, and nothing here connects the two.
''' Each Nullable date and the IsDeleted flag depend on their Specified companions to be written.
''' </summary>
<GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 SerializableAttribute(),  _
 XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class Report
    Inherits sObject
    
    Private attachedContentDocumentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Creator embedded as a User here, while ReportFeed uses Name for the same role.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Feed entries for the report arrive wrapped in a QueryResult, not as ReportFeed objects typed
    ''' directly.
    ''' </summary>
    Private feedsField As QueryResult
    
    ''' <summary>
    ''' Plain string; this class enforces no set of allowed values.
    ''' </summary>
    Private formatField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Pairs with lastModifiedByIdField. The two are stored separately and never reconciled.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' As with every Nullable date in this class, a value without its Specified flag set is left
    ''' out of the output.
    ''' </summary>
    Private lastRunDateField As System.Nullable(Of Date)
    
    Private lastRunDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' Only the owner's Id is kept. Unlike Group, Report has no embedded Owner object.
    ''' </summary>
    Private ownerIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Attached documents arrive as a QueryResult. Because of IsNullable, a Nothing value is
    ''' written as a nil element rather than skipped.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set CreatedDateSpecified as well, or this date is not written.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No length or content check is made; any string, including an empty one, is stored and sent
    ''' as given.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given, with no format check on the string.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the report's feed list. Assigning it does not set Parent on any ReportFeed.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text; the class does not restrict which format names are accepted.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Format() As String
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing, True or False. IsDeletedSpecified records whether the element was present at all.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True before sending, or IsDeleted is omitted whatever its value.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when LastModifiedDateSpecified is True.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with LastReferencedDateSpecified, like the other dates.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A run time can be cleared either by setting Nothing with the flag True, which writes nil, or
    ''' by setting the flag False, which omits the element.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastRunDate() As System.Nullable(Of Date)
        Get
            Return Me.lastRunDateField
        End Get
        Set
            Me.lastRunDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when a LastRunDate element is read, including a nil one.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property LastRunDateSpecified() As Boolean
        Get
            Return Me.lastRunDateFieldSpecified
        End Get
        Set
            Me.lastRunDateFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A String property; it is unrelated to the Name type used for creators elsewhere in this
    ''' file.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bare Id string with no matching object property in this class.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False by default, so SystemModstamp is not sent unless a caller sets this flag.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' RecentlyViewed carries a flat set of columns (names, contact details, activity flag, language,
''' title and type), plus last-viewed and last-referenced dates. Profile, RecordType and UserRole
''' are each held both as an embedded object and as an Id string, with no link kept between the two.
''' </summary>
<GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 SerializableAttribute(),  _
 XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class RecentlyViewed
    Inherits sObject
    
    ''' <summary>
    ''' Paired with the bracketed Alias property below.
    ''' </summary>
    Private aliasField As String
    
    Private emailField As String
    
    Private firstNameField As String
    
    ''' <summary>
    ''' Nullable so that a missing value can be told apart from False; isActiveFieldSpecified
    ''' carries presence.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private languageField As String
    
    Private lastNameField As String
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private phoneField As String
    
    ''' <summary>
    ''' Embedded Profile object, stored separately from profileIdField.
    ''' </summary>
    Private profileField As Profile
    
    Private profileIdField As String
    
    ''' <summary>
    ''' Embedded record type, independent of recordTypeIdField.
    ''' </summary>
    Private recordTypeField As RecordType
    
    Private recordTypeIdField As String
    
    Private titleField As String
    
    Private typeField As String
    
    Private userRoleField As UserRole
    
    Private userRoleIdField As String
    
    ''' <summary>
    ''' The brackets escape Alias, a Visual Basic keyword. The element is still named Alias in the
    ''' XML.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Alias]() As String
        Get
            Return Me.aliasField
        End Get
        Set
            Me.aliasField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Send a value only together with IsActiveSpecified set to True. Setting just True here writes
    ''' no element.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the message. The serializer uses it only to decide whether
    ''' to emit IsActive.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Needs LastReferencedDateSpecified set to True to be written.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like LastReferencedDate, this is written only with its flag set.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After reading, True means a LastViewedDate element was present, even if it was nil.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Embedded Profile. Assigning it does not fill ProfileId, so set both if both must be sent.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Profile() As Profile
        Get
            Return Me.profileField
        End Get
        Set
            Me.profileField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProfileId() As String
        Get
            Return Me.profileIdField
        End Get
        Set
            Me.profileIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Embedded RecordType, kept apart from RecordTypeId.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecordType() As RecordType
        Get
            Return Me.recordTypeField
        End Get
        Set
            Me.recordTypeField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecordTypeId() As String
        Get
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed because Type is a keyword; the element name stays Type.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Embedded UserRole, kept separate from UserRoleId below.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRole() As UserRole
        Get
            Return Me.userRoleField
        End Get
        Set
            Me.userRoleField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRoleId() As String
        Get
            Return Me.userRoleIdField
        End Get
        Set
            Me.userRoleIdField = value
        End Set
    End Property
End Class

''' <summary>
''' QueueSobject ties a queue, held both as an embedded Group and as QueueId, to an object type
''' named in SobjectType, along with a creator and a modification stamp. Group exposes a
''' QueueSobjects QueryResult and this class points back through Queue, but neither side updates the
''' other.
''' </summary>
<GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 SerializableAttribute(),  _
 XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class QueueSobject
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Embedded Group for the queue, independent of queueIdField.
    ''' </summary>
    Private queueField As Group
    
    Private queueIdField As String
    
    ''' <summary>
    ''' Object type given as plain text; nothing here checks it against any list of types.
    ''' </summary>
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as Group, the last class in this file. A Nothing value is written as a nil element.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Queue() As Group
        Get
            Return Me.queueField
        End Get
        Set
            Me.queueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this Id does not load or change Queue.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property QueueId() As String
        Get
            Return Me.queueIdField
        End Get
        Set
            Me.queueIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent exactly as given.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for SystemModstamp to appear in the output.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Group holds the record that QueueSobject.Queue points to: naming, email and two Boolean
''' settings, owner and audit fields, and QueryResult lists for members, delegated users and queue
''' object rows. The two Boolean settings and three dates use the Nullable-plus-Specified pattern,
''' so each one is written only when its flag is set.
''' </summary>
<GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 SerializableAttribute(),  _
 XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class Group
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Delegated users arrive as a nested QueryResult.
    ''' </summary>
    Private delegatedUsersField As QueryResult
    
    Private developerNameField As String
    
    ''' <summary>
    ''' Nullable so that an absent setting stays distinct from False.
    ''' </summary>
    Private doesIncludeBossesField As System.Nullable(Of Boolean)
    
    Private doesIncludeBossesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presence of this setting is tracked separately, by doesSendEmailToMembersFieldSpecified.
    ''' </summary>
    Private doesSendEmailToMembersField As System.Nullable(Of Boolean)
    
    Private doesSendEmailToMembersFieldSpecified As Boolean
    
    Private emailField As String
    
    Private groupMembersField As QueryResult
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Owner embedded as Name, unlike the User type used for CreatedBy and LastModifiedBy in this
    ''' same class.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Rows whose Queue may point back to this Group. The list and those back references are not
    ''' kept in step.
    ''' </summary>
    Private queueSobjectsField As QueryResult
    
    ''' <summary>
    ''' Bare Id string with no embedded object paired to it in this class.
    ''' </summary>
    Private relatedIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property DelegatedUsers() As QueryResult
        Get
            Return Me.delegatedUsersField
        End Get
        Set
            Me.delegatedUsersField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: setting True but leaving DoesIncludeBossesSpecified False writes no element for
    ''' this setting.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property DoesIncludeBosses() As System.Nullable(Of Boolean)
        Get
            Return Me.doesIncludeBossesField
        End Get
        Set
            Me.doesIncludeBossesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when it reads a DoesIncludeBosses element, nil or not.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property DoesIncludeBossesSpecified() As Boolean
        Get
            Return Me.doesIncludeBossesFieldSpecified
        End Get
        Set
            Me.doesIncludeBossesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same three-state behavior as DoesIncludeBosses: a value, an explicit nil, or absent.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property DoesSendEmailToMembers() As System.Nullable(Of Boolean)
        Get
            Return Me.doesSendEmailToMembersField
        End Get
        Set
            Me.doesSendEmailToMembersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False omits DoesSendEmailToMembers from the output.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property DoesSendEmailToMembersSpecified() As Boolean
        Get
            Return Me.doesSendEmailToMembersFieldSpecified
        End Get
        Set
            Me.doesSendEmailToMembersFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Members arrive as a nested QueryResult. Nothing is written as nil, not skipped.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property GroupMembers() As QueryResult
        Get
            Return Me.groupMembersField
        End Get
        Set
            Me.groupMembersField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    <XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as Name, while the creator and modifier properties here are User.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of Owner; setting one leaves the other unchanged.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning this list does not set Queue on the QueueSobject rows it contains.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property QueueSobjects() As QueryResult
        Get
            Return Me.queueSobjectsField
        End Get
        Set
            Me.queueSobjectsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and sent as given, with no check on its form.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedId() As String
        Get
            Return Me.relatedIdField
        End Get
        Set
            Me.relatedIdField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False by default, so SystemModstamp is left out unless a caller sets this flag.
    ''' </summary>
    <XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets escape the Type keyword; the XML element is still named Type.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class
