' Defines three data classes, TopicFeed, Topic and TopicAssignment. Each inherits sObject, and
' XmlSerializer maps each one to and from elements in the urn:sobject.enterprise.soap.sforce.com
' namespace. Every property is a plain getter plus a setter that stores the value in its backing
' field and then calls the inherited RaisePropertyChanged, passing the property's name as a
' literal string. The classes refer to each other: a TopicFeed's Parent is a Topic, and a
' TopicAssignment holds both a Topic object and a TopicId string. Each nullable value-type
' property is paired with an XmlIgnore'd Specified flag, so a caller who sets such a value must
' also set its flag before the value reaches the XML.
Namespace sForce

    ''' <summary>
    ''' One feed entry: its text, optional attached content, counters, timestamps and links to its
    ''' parent Topic and to creator records. The XmlType namespace decides which XML namespace its
    ''' elements are read from and written to. Serializable lets runtime serializers copy every
    ''' field, including the Specified flags. DebuggerStepThrough makes the debugger skip over these
    ''' property bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TopicFeed
        Inherits sObject

        Private bodyField As String

        ''' <summary>
        ''' Starts as Nothing. Its flag on the next field starts as False, so a fresh instance
        ''' writes no CommentCount element at all.
        ''' </summary>
        Private commentCountField As System.Nullable(Of Integer)

        Private commentCountFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the array reference exactly as assigned. The setter does not copy it, so later
        ''' changes to the caller's array show up here and in the next serialization.
        ''' </summary>
        Private contentDataField() As Byte

        Private contentDescriptionField As String

        Private contentFileNameField As String

        Private contentSizeField As System.Nullable(Of Integer)

        Private contentSizeFieldSpecified As Boolean

        Private contentTypeField As String

        ''' <summary>
        ''' The Name object and the plain id string below it are stored separately. Setting one
        ''' never fills in or clears the other, so the two can disagree unless the caller keeps them
        ''' in step.
        ''' </summary>
        Private createdByField As Name

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' This and the next two fields hold nested child results as QueryResult references.
        ''' Nothing in this class populates them, and they stay Nothing unless assigned or read from
        ''' XML.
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
        ''' The parent Topic object and ParentId are independent fields. Assigning Parent does not
        ''' copy Parent.Id into ParentId.
        ''' </summary>
        Private parentField As Topic

        Private parentIdField As String

        Private relatedRecordIdField As String

        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        Private titleField As String

        Private typeField As String

        ''' <summary>
        ''' Order numbers fix the sequence of child elements on write and the order expected on
        ''' read. Once any member carries Order, XmlSerializer requires it on every serialized
        ''' member, so a new property here needs Order 25 or another unused number. IsNullable makes
        ''' Nothing serialize as an element marked xsi:nil="true" rather than dropping the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
                ' Called only after the field is stored, so a handler that reads Body sees the new
                ' text. There is no equality check, so assigning the same string again still
                ' raises the notification.
                Me.RaisePropertyChanged("Body")
            End Set
        End Property

        ''' <summary>
        ''' Written only when CommentCountSpecified is True. For example, setting CommentCount = 5
        ''' and leaving the flag False writes nothing. Reading
        ''' &lt;CommentCount&gt;5&lt;/CommentCount&gt; sets the value and the flag to True together.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to CommentCount
        ''' only through the name pattern "&lt;Property&gt;Specified", so renaming either property
        ''' breaks the pairing.
        ''' </summary>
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
        ''' Serialized as base64 text, 4 characters for each started group of 3 bytes. A 10-byte
        ''' array becomes 16 characters including padding, and Nothing becomes a nil element.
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
        ''' Separate from ContentData. Assigning a 10-byte array to ContentData leaves ContentSize
        ''' unchanged, so a caller that wants them to agree must set ContentSize = 10 and
        ''' ContentSizeSpecified = True as well.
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

        ''' <summary>
        ''' Must be True for ContentSize to be written. It is set to True on read whenever the
        ''' element is present.
        ''' </summary>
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
        ''' The creator here is typed as Name, not User as in Topic and TopicAssignment, so a
        ''' CreatedBy value cannot be assigned directly across these classes.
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
        ''' Written as xs:dateTime text, but only while CreatedDateSpecified is True. A date
        ''' assigned with the flag left False is silently left out.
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
        ''' Serialized as a nested QueryResult element. When it is Nothing, IsNullable makes it a
        ''' nil element rather than an absent one.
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
        ''' Written as true or false only when IsDeletedSpecified is set. Leaving the flag False
        ''' omits the element, which differs from writing false.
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

        ''' <summary>
        ''' Same value-plus-flag pairing as CreatedDate. The serializer sets both properties on
        ''' read, so code that copies this value between instances should copy the flag too.
        ''' </summary>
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
        ''' A count with the usual Specified pairing. For example, LikeCount = 0 with
        ''' LikeCountSpecified = True writes &lt;LikeCount&gt;0&lt;/LikeCount&gt;, while the flag
        ''' left False writes no element.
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
        ''' The whole Topic object is serialized as a nested element using Topic's own members and
        ''' Order sequence.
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
        ''' Follows the CreatedDate pattern. Both the value and SystemModstampSpecified must be set
        ''' for the element to be written.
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
        ''' The brackets only escape the Visual Basic keyword. The XML element name and the string
        ''' passed to RaisePropertyChanged are both plain "Type".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property [Type]() As String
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
    ''' One topic, with creator, name, description, counters and two related result sets, serialized
    ''' into the same namespace as TopicFeed. Its member Order numbering restarts at 0, independent
    ''' of TopicFeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class Topic
        Inherits sObject

        ''' <summary>
        ''' Typed as User here, unlike the Name-typed creator on TopicFeed. CreatedById remains a
        ''' separate string that the setter never derives from this object.
        ''' </summary>
        Private createdByField As User

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        Private descriptionField As String

        ''' <summary>
        ''' This and feedsField hold nested QueryResult references that this class never builds
        ''' itself. They stay Nothing unless assigned or read from XML.
        ''' </summary>
        Private feedSubscriptionsForEntityField As QueryResult

        Private feedsField As QueryResult

        Private nameField As String

        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing until set. Its flag starts False, so TalkingAbout is left out of the XML until
        ''' both are assigned.
        ''' </summary>
        Private talkingAboutField As System.Nullable(Of Integer)

        Private talkingAboutFieldSpecified As Boolean

        ''' <summary>
        ''' The creator is serialized as a nested User element. A Nothing value still produces a
        ''' nil-marked element because IsNullable is set.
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

        ''' <summary>
        ''' Paired with CreatedDate through the Specified naming pattern. Renaming CreatedDate
        ''' without renaming this flag makes the serializer stop treating the flag as its switch.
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

        ''' <summary>
        ''' Carries related feed rows as a QueryResult. Assigning it does not change the Parent or
        ''' ParentId of any TopicFeed.
        ''' </summary>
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

        ''' <summary>
        ''' A plain string. Nothing becomes a nil element, while an empty string becomes an empty
        ''' element, so the two stay distinguishable in the XML.
        ''' </summary>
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
        ''' A nullable count. For example, TalkingAbout = 12 with TalkingAboutSpecified = True
        ''' writes &lt;TalkingAbout&gt;12&lt;/TalkingAbout&gt;, while either value left unset writes
        ''' no element.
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
    ''' Links one Topic to one entity, keeping each side as both an object and an id string. Like
    ''' the other two classes, it raises a property change after every assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TopicAssignment
        Inherits sObject

        Private createdByField As User

        Private createdByIdField As String

        Private createdDateField As System.Nullable(Of Date)

        Private createdDateFieldSpecified As Boolean

        ''' <summary>
        ''' Entity can hold only a Contract object, while EntityId is an untyped string. The setter
        ''' keeps no link between the two.
        ''' </summary>
        Private entityField As Contract

        Private entityIdField As String

        Private isDeletedField As System.Nullable(Of Boolean)

        Private isDeletedFieldSpecified As Boolean

        Private systemModstampField As System.Nullable(Of Date)

        Private systemModstampFieldSpecified As Boolean

        ''' <summary>
        ''' The Topic object and the TopicId string below are stored independently. Assigning a
        ''' Topic does not copy its id into TopicId.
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
        ''' Serialized as a nested Contract element placed after CreatedDate and before EntityId,
        ''' following the Order numbers.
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

        ''' <summary>
        ''' Only written when IsDeletedSpecified is True. On read, both the value and the flag are
        ''' set from the element.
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
        ''' Same value-plus-flag rule as the other timestamps in this file.
        ''' </summary>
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
        ''' The property shares its name with the Topic class. Its value is serialized as a nested
        ''' element using Topic's member order.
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
        ''' The last element in this class's sequence. A new serialized member added after it needs
        ''' Order 9 or another number not yet used here.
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

End Namespace
