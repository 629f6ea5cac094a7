' Defines three XML-serializable record types, TopicFeed, Topic and TopicAssignment, each derived
' from sObject and mapped to the urn:sobject.enterprise.soap.sforce.com namespace. Each public
' property wraps one private field. Its setter stores the value, then passes the property's own
' name to RaisePropertyChanged, which reaches these classes through sObject. Every Nullable
' value-type property is paired with a Boolean XxxSpecified flag that XmlSerializer checks before
' writing the element, so callers set the value and its flag together. TopicFeed points to a Topic
' through Parent, and TopicAssignment links a Topic to a Contract through Topic and Entity.
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' The Order values 0 to 24 below fix the sequence of child elements. Once Order is used on one
''' member, XmlSerializer requires it on every serialized member of the type, so a new property
''' needs the next free number (25), not an unordered attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class TopicFeed
    Inherits sObject

    ''' <summary>
    ''' Body and the other String fields have no Specified flag. A Nothing string is written as an
    ''' element with xsi:nil="true" because of IsNullable, and a set string is written as text.
    ''' </summary>
    Private bodyField As String

    ''' <summary>
    ''' Although CommentCount can already be Nothing, it is still gated by
    ''' commentCountFieldSpecified. With the flag False, the element is left out even if the count
    ''' holds a value.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Starts False, so a newly built TopicFeed writes no CommentCount element until a caller or
    ''' the deserializer sets the flag.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean

    ''' <summary>
    ''' Holds raw bytes; the base64Binary mapping on ContentData turns them into text in the XML.
    ''' </summary>
    Private contentDataField() As Byte

    Private contentDescriptionField As String

    Private contentFileNameField As String

    Private contentSizeField As System.Nullable(Of Integer)

    Private contentSizeFieldSpecified As Boolean

    Private contentTypeField As String

    ''' <summary>
    ''' Nested Name object for the creator. It is stored apart from createdByIdField, and nothing
    ''' here keeps the two consistent.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Nested QueryResult elements. Each of these three stays Nothing unless the XML carried it or
    ''' a caller assigns it.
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
    ''' The parent as a full nested Topic, while parentIdField holds only an Id string. Assigning
    ''' one does not update the other.
    ''' </summary>
    Private parentField As Topic

    Private parentIdField As String

    Private relatedRecordIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private titleField As String

    Private typeField As String

    ''' <summary>
    ''' Order:=0 puts Body first among TopicFeed's own elements. IsNullable:=true makes
    ''' XmlSerializer emit xsi:nil="true" for Nothing instead of dropping the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' Called after the field is stored, so a listener reading Body sees the new value.
            ' There is no equality check, so assigning the same text again still triggers the
            ' call.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property

    ''' <summary>
    ''' Written only when CommentCountSpecified is True. Setting CommentCount = 5 alone produces no
    ''' element. Setting it together with CommentCountSpecified = True writes 5. Setting the flag
    ''' while CommentCount is Nothing writes a nil element.
    ''' </summary>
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

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with CommentCount by
    ''' the XxxSpecified name pattern, checks it when writing, and sets it when it reads the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            ' The flag setter notifies under its own name, so a change to the Specified state is
            ' reported separately from a change to the value.
            Me.commentCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property

    ''' <summary>
    ''' DataType base64Binary sends the byte array as base64 text. Three bytes become four
    ''' characters, and a 10-byte array becomes 16 characters once padded to a multiple of four.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
    Public Property ContentData() As Byte()
        Get
            Return Me.contentDataField
        End Get
        Set
            ' The array reference is stored as given, so later changes to the caller's array show
            ' through ContentData.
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
    ''' ContentSize is independent of ContentData, and nothing here derives it from the array's
    ''' length. A caller that fills ContentData and wants a size sent must set ContentSize and
    ''' ContentSizeSpecified itself.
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

    ''' <summary>
    ''' TopicFeed types its creator as Name, while Topic and TopicAssignment type their CreatedBy as
    ''' User.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As Name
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

    ''' <summary>
    ''' Like the counts, this date is written only when CreatedDateSpecified is True.
    ''' </summary>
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

    ''' <summary>
    ''' When XML containing CreatedDate is read, the serializer sets this flag, which lets the
    ''' object tell a missing element from a present one.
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
    ''' Orders 10 to 12 place the three QueryResult children after the creator fields and before
    ''' InsertedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
            Me.RaisePropertyChanged("FeedComments")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
            Me.RaisePropertyChanged("FeedLikes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
            Me.RaisePropertyChanged("FeedTrackedChanges")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property InsertedBy() As Name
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
    ''' Nullable(Of Boolean) allows True, False or Nothing. IsDeletedSpecified adds a further case:
    ''' the element is not written at all.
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
    ''' LikeCount is kept apart from FeedLikes; no code here counts the nested likes to fill it.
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
    ''' Written as a Parent element, with Topic's own ordered elements nested inside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As Topic
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property

    ''' <summary>
    ''' Changing ParentId leaves Parent untouched and the reverse, so a caller that sets both
    ''' decides whether they agree.
    ''' </summary>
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
    ''' Last element at Order 24, and like the other strings it is sent as xsi:nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
''' Topic record with nine ordered elements and three Specified flags. TopicFeed.Parent and
''' TopicAssignment.Topic each nest an instance of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Topic
    Inherits sObject

    ''' <summary>
    ''' Unlike in TopicFeed, the creator here is typed as User.
    ''' </summary>
    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    ''' <summary>
    ''' Two nested QueryResult children: FeedSubscriptionsForEntity at Order 4, then Feeds at Order
    ''' 5.
    ''' </summary>
    Private feedSubscriptionsForEntityField As QueryResult

    Private feedsField As QueryResult

    Private nameField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' A nullable count that is written only when talkingAboutFieldSpecified is True, like the
    ''' other value-type fields.
    ''' </summary>
    Private talkingAboutField As System.Nullable(Of Integer)

    Private talkingAboutFieldSpecified As Boolean

    ''' <summary>
    ''' Order restarts at 0 in each class, so these numbers rank only Topic's own elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Order 8 is Topic's last element, so TalkingAbout is written after SystemModstamp.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property TalkingAbout() As System.Nullable(Of Integer)
        Get
            Return Me.talkingAboutField
        End Get
        Set
            Me.talkingAboutField = value
            Me.RaisePropertyChanged("TalkingAbout")
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag keeps talkingAboutField's value in memory but drops it from the next
    ''' serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TalkingAboutSpecified() As Boolean
        Get
            Return Me.talkingAboutFieldSpecified
        End Get
        Set
            Me.talkingAboutFieldSpecified = value
            Me.RaisePropertyChanged("TalkingAboutSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Record with nine ordered elements that links a Topic to a Contract. Each side appears twice, as
''' a nested object (Topic, Entity) and as an Id string (TopicId, EntityId). Its flags match Topic's
''' two date flags plus IsDeleted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class TopicAssignment
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Entity is typed as Contract, so XmlSerializer reads the nested element as a Contract. The Id
    ''' in entityIdField is stored separately.
    ''' </summary>
    Private entityField As Contract

    Private entityIdField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Same pairing as in TopicFeed: the nested Topic object and topicIdField are set
    ''' independently.
    ''' </summary>
    Private topicField As Topic

    Private topicIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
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

    ''' <summary>
    ''' If the CreatedDate element is missing on read, the date and this flag keep their defaults,
    ''' Nothing and False.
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
    ''' Entity and EntityId take Orders 3 and 4, so the nested object is written before its Id
    ''' string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Entity() As Contract
        Get
            Return Me.entityField
        End Get
        Set
            Me.entityField = value
            Me.RaisePropertyChanged("Entity")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property EntityId() As String
        Get
            Return Me.entityIdField
        End Get
        Set
            Me.entityIdField = value
            Me.RaisePropertyChanged("EntityId")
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

    ''' <summary>
    ''' With IsDeleted = False but IsDeletedSpecified False, no IsDeleted element is written; the
    ''' Boolean value alone does not decide.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' Orders 7 and 8 place the nested Topic just before TopicId, which closes the record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Topic() As Topic
        Get
            Return Me.topicField
        End Get
        Set
            Me.topicField = value
            Me.RaisePropertyChanged("Topic")
        End Set
    End Property

    ''' <summary>
    ''' Last element. Like EntityId, it is a plain string that nothing here checks or derives from
    ''' the Topic property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property TopicId() As String
        Get
            Return Me.topicIdField
        End Get
        Set
            Me.topicIdField = value
            Me.RaisePropertyChanged("TopicId")
        End Set
    End Property
End Class
