
''' <summary>
''' Defines six XML-serializable record classes in the urn:sobject.enterprise.soap.sforce.com
''' namespace. Each class inherits sObject and only stores values in private fields behind plain
''' get/set properties; nothing here validates, derives or computes a value. XmlSerializer maps each
''' public property to an element named after that property, so data gets in only in two ways:
''' deserializing a response, or a caller assigning properties before a request is serialized. Every
''' Nullable member is paired with an XmlIgnore'd ...Specified flag, and that flag decides whether
''' the element is written at all. Every reference-typed member has IsNullable set, so Nothing is
''' written as an xsi:nil element rather than left out. Some members link these classes: a feed's
''' Parent is a DashboardComponent, and a CronTrigger's CronJobDetail is a CronJobDetail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class DashboardComponentFeed
    Inherits sObject
    
    ''' <summary>
    ''' Backs Body. The property has IsNullable and no Specified companion, so XmlSerializer always
    ''' emits this element: Nothing goes out as an empty element marked xsi:nil="true", and a string
    ''' goes out as its text. The element name comes from the property name, so renaming Body (or
    ''' any property in this file) changes the XML the service receives.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' Holds Nothing until a caller assigns it or deserialization reads a CommentCount element.
    ''' Callers must check HasValue before reading .Value, because .Value on an empty Nullable
    ''' throws InvalidOperationException.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Decides whether CommentCount is written, and XmlSerializer sets it when reading. For
    ''' example, CommentCount = 5 with this flag False sends no element. With the flag True it sends
    ''' &lt;CommentCount&gt;5&lt;/CommentCount&gt;, and True with Nothing sends an xsi:nil element.
    ''' When reading, a present element (even a nil one) sets the flag True, while an absent element
    ''' leaves it False and the count Nothing. Every ...FieldSpecified field in this file follows
    ''' the same rule.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raw bytes, written and read as base64 text because of the base64Binary data type; for
    ''' example, the three bytes 1, 2, 3 travel as "AQID". The setter stores the caller's array
    ''' reference itself, so changing that array afterwards changes what is later serialized.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' Nothing here derives this value from ContentData. Assigning a 4-byte array leaves
    ''' ContentSize as Nothing, and while ContentSizeSpecified is False no size element is sent. A
    ''' caller that wants a size sent must set both ContentSize and ContentSizeSpecified.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' Typed as Name, while CreatedById is a plain string. The two are stored separately and no
    ''' code here keeps them in step, so assigning one leaves the other unchanged.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Written as an xsi dateTime value. The Kind of the assigned Date affects whether an offset or
    ''' a Z suffix appears, so a local value and a UTC value for the same moment produce different
    ''' text.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' One of three QueryResult members, along with FeedLikes and FeedTrackedChanges. Each is a
    ''' reference type marked IsNullable, so Nothing is sent as an xsi:nil element rather than
    ''' omitted, and a deserialized record leaves them Nothing only when the response carries nil
    ''' for them.
    ''' </summary>
    Private feedCommentsField As QueryResult
    
    Private feedLikesField As QueryResult
    
    Private feedTrackedChangesField As QueryResult
    
    ''' <summary>
    ''' Stored independently of insertedByIdField, the same way createdByField is stored apart from
    ''' createdByIdField; neither member fills the other.
    ''' </summary>
    Private insertedByField As Name
    
    Private insertedByIdField As String
    
    ''' <summary>
    ''' Tri-state: Nothing, True or False. It is written only when IsDeletedSpecified is True. When
    ''' reading, an element with xsi:nil gives Nothing with the flag True, which lets a caller tell
    ''' an explicit nil apart from an absent element (Nothing with the flag False).
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Not computed from FeedLikes; the two are filled independently, so a deserialized record can
    ''' hold a count while FeedLikes is Nothing, or the reverse.
    ''' </summary>
    Private likeCountField As System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a plain string; the class does no URL parsing or validation, so any text assigned is
    ''' sent unchanged.
    ''' </summary>
    Private linkUrlField As String
    
    ''' <summary>
    ''' Typed as DashboardComponent, which is declared further down in this file, so a feed can
    ''' carry its parent as a nested element holding that class's members. It is not tied to
    ''' parentIdField: setting Parent does not fill ParentId, and ParentId can be set with Parent
    ''' left Nothing.
    ''' </summary>
    Private parentField As DashboardComponent
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    ''' <summary>
    ''' Kept apart from lastModifiedDateField, and each date has its own Specified flag; setting one
    ''' flag True sends only that date.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    ''' <summary>
    ''' Free-form string; no set of allowed values is checked here, so an unexpected value is stored
    ''' and sent unchanged.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set
            ' Stores only the value and leaves CommentCountSpecified as it was, so assigning a
            ' count alone does not make it appear in the serialized XML.
            Me.commentCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            ' Setting this True while CommentCount is Nothing makes the serializer write an
            ' explicit xsi:nil element instead of omitting CommentCount.
            Me.commentCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property ContentData() As Byte()
        Get
            Return Me.contentDataField
        End Get
        Set
            ' Assigning Nothing sends a ContentData element marked xsi:nil, while an empty array
            ' sends an element with empty base64 text; the two cases reach the service
            ' differently.
            Me.contentDataField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            Me.contentSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this flag from appearing as its own element. XmlSerializer links it
            ' to ContentSize only through the shared name plus the Specified suffix, so renaming
            ' either side breaks that link.
            Me.contentSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' As with every Specified setter here, a deserialized record keeps the flag True after
            ' reading, so re-sending such a record writes the date element again unless the caller
            ' clears the flag.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Assigning False here is a real value, not an absence; it is still sent only if
            ' IsDeletedSpecified is True.
            Me.isDeletedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set
            Me.likeCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            Me.likeCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            Me.linkUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As DashboardComponent
        Get
            Return Me.parentField
        End Get
        Set
            ' Stores the reference, so the same DashboardComponent instance can be shared by
            ' several feeds, and a change to it shows in each of them.
            Me.parentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class DashboardComponent
    Inherits sObject
    
    ''' <summary>
    ''' Component record with no value-type members, so none of its members has a Specified flag.
    ''' All seven of its members are reference-typed with IsNullable, so every one of them is always
    ''' written, either as a value or as xsi:nil.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Typed as Dashboard and held independently of dashboardIdField; setting one does not fill the
    ''' other.
    ''' </summary>
    Private dashboardField As Dashboard
    
    Private dashboardIdField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Feeds is a QueryResult. Nothing here connects its contents to DashboardComponentFeed.Parent,
    ''' so a component's Feeds and a feed's Parent are filled separately.
    ''' </summary>
    Private feedsField As QueryResult
    
    ''' <summary>
    ''' Plain string with no length or uniqueness check.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Dashboard() As Dashboard
        Get
            Return Me.dashboardField
        End Get
        Set
            Me.dashboardField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DashboardId() As String
        Get
            Return Me.dashboardIdField
        End Get
        Set
            Me.dashboardIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CronTrigger
    Inherits sObject
    
    ''' <summary>
    ''' Schedule record. It holds a cron expression string, a time zone key, five Nullable dates and
    ''' a trigger count. None of these is computed here: NextFireTime is not derived from
    ''' CronExpression, and TimesTriggered is never incremented, so each member holds only what a
    ''' caller or the XML put there. Unlike the feed class, CreatedBy and LastModifiedBy are typed
    ''' User.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Not parsed or syntax-checked by this class; a malformed expression is stored and sent
    ''' unchanged.
    ''' </summary>
    Private cronExpressionField As String
    
    ''' <summary>
    ''' Typed as CronJobDetail, declared just below, so it serializes as a nested element holding
    ''' JobType and Name. It is held separately from cronJobDetailIdField.
    ''' </summary>
    Private cronJobDetailField As CronJobDetail
    
    Private cronJobDetailIdField As String
    
    ''' <summary>
    ''' Nothing checks EndTime against StartTime. Either date can be set alone, or with EndTime
    ''' earlier than StartTime, and each is sent only when its own Specified flag is True.
    ''' </summary>
    Private endTimeField As System.Nullable(Of Date)
    
    Private endTimeFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Independent of previousFireTimeField. For example, setting NextFireTime and its flag True
    ''' while PreviousFireTimeSpecified stays False sends only the next-fire element.
    ''' </summary>
    Private nextFireTimeField As System.Nullable(Of Date)
    
    Private nextFireTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A string id; this class has no matching typed Owner member, unlike CreatedBy and
    ''' LastModifiedBy.
    ''' </summary>
    Private ownerIdField As String
    
    Private previousFireTimeField As System.Nullable(Of Date)
    
    Private previousFireTimeFieldSpecified As Boolean
    
    Private startTimeField As System.Nullable(Of Date)
    
    Private startTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free-form string; no fixed set of states is enforced here.
    ''' </summary>
    Private stateField As String
    
    ''' <summary>
    ''' Held as a string and never applied to the Date members. Those dates keep their own Kind,
    ''' whatever key is stored here.
    ''' </summary>
    Private timeZoneSidKeyField As String
    
    ''' <summary>
    ''' Int32 range applies: a value in the XML outside that range makes deserialization fail,
    ''' rather than being clipped.
    ''' </summary>
    Private timesTriggeredField As System.Nullable(Of Integer)
    
    Private timesTriggeredFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Same rule as the other Specified setters: True with CreatedDate Nothing writes an
            ' xsi:nil element for it.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CronExpression() As String
        Get
            Return Me.cronExpressionField
        End Get
        Set
            Me.cronExpressionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CronJobDetail() As CronJobDetail
        Get
            Return Me.cronJobDetailField
        End Get
        Set
            Me.cronJobDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CronJobDetailId() As String
        Get
            Return Me.cronJobDetailIdField
        End Get
        Set
            Me.cronJobDetailIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EndTime() As System.Nullable(Of Date)
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set
            Me.endTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NextFireTime() As System.Nullable(Of Date)
        Get
            Return Me.nextFireTimeField
        End Get
        Set
            ' Assigning a date here does not change NextFireTimeSpecified; the caller must set
            ' that flag too for the value to be sent.
            Me.nextFireTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NextFireTimeSpecified() As Boolean
        Get
            Return Me.nextFireTimeFieldSpecified
        End Get
        Set
            Me.nextFireTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PreviousFireTime() As System.Nullable(Of Date)
        Get
            Return Me.previousFireTimeField
        End Get
        Set
            Me.previousFireTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviousFireTimeSpecified() As Boolean
        Get
            Return Me.previousFireTimeFieldSpecified
        End Get
        Set
            Me.previousFireTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartTime() As System.Nullable(Of Date)
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TimeZoneSidKey() As String
        Get
            Return Me.timeZoneSidKeyField
        End Get
        Set
            Me.timeZoneSidKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TimesTriggered() As System.Nullable(Of Integer)
        Get
            Return Me.timesTriggeredField
        End Get
        Set
            Me.timesTriggeredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimesTriggeredSpecified() As Boolean
        Get
            Return Me.timesTriggeredFieldSpecified
        End Get
        Set
            Me.timesTriggeredFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CronJobDetail
    Inherits sObject
    
    ''' <summary>
    ''' Two string members and no Specified flags, so both are always written, as text or as
    ''' xsi:nil. As the type of CronTrigger.CronJobDetail, it is serialized as a child element of
    ''' the trigger when nested there.
    ''' </summary>
    Private jobTypeField As String
    
    ''' <summary>
    ''' Separate from jobTypeField; neither string is checked or derived from the other.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property JobType() As String
        Get
            Return Me.jobTypeField
        End Get
        Set
            Me.jobTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ContractStatus
    Inherits sObject
    
    ''' <summary>
    ''' Status record holding a label, a code, a default flag and a sort position, plus audit dates
    ''' and users. Values are kept exactly as assigned or read, and every Nullable member follows
    ''' the Specified rule.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Tri-state default marker. Nothing here enforces a single default across several
    ''' ContractStatus objects, so two objects can both hold True.
    ''' </summary>
    Private isDefaultField As System.Nullable(Of Boolean)
    
    Private isDefaultFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' MasterLabel and StatusCode are separate strings, and neither is derived from the other.
    ''' </summary>
    Private masterLabelField As String
    
    ''' <summary>
    ''' Nothing here sorts by this value. For example, statuses with SortOrder 2 and 1 stay in
    ''' whatever order the caller's collection holds them.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)
    
    Private sortOrderFieldSpecified As Boolean
    
    Private statusCodeField As String
    
    ''' <summary>
    ''' Kept apart from lastModifiedDateField; each of the two dates needs its own flag set before
    ''' it is written.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set
            Me.isDefaultField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDefaultSpecified() As Boolean
        Get
            Return Me.isDefaultFieldSpecified
        End Get
        Set
            Me.isDefaultFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            ' Stores the number only; SortOrderSpecified must also be True for it to reach the
            ' XML, so SortOrder = 0 with the flag False sends nothing.
            Me.sortOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            Me.sortOrderFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StatusCode() As String
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ContractHistory
    Inherits sObject
    
    ''' <summary>
    ''' One change entry: the name of the changed field, with the values before and after the
    ''' change. Contract is typed Contract and is held independently of ContractId, and the two
    ''' value members are typed Object so they can carry values of differing types.
    ''' </summary>
    Private contractField As Contract
    
    Private contractIdField As String
    
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs Field, the string naming what changed. Nothing checks it against the runtime types
    ''' held in NewValue or OldValue.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so XmlSerializer writes an xsi:type attribute naming the runtime type. For
    ''' example, a boxed Integer 42 goes out as xsi:type="xsd:int" with text 42. Assigning an
    ''' instance of a type the serializer does not know raises InvalidOperationException at
    ''' serialization time.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same rules as newValueField. On reading, the .NET type depends on the xsi:type in the XML:
    ''' an element with xsi:type="xsd:string" comes back as String, and an element with no xsi:type
    ''' comes back as XML node objects rather than a typed value.
    ''' </summary>
    Private oldValueField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Contract() As Contract
        Get
            Return Me.contractField
        End Get
        Set
            Me.contractField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContractId() As String
        Get
            Return Me.contractIdField
        End Get
        Set
            Me.contractIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            ' True after reading even when IsDeleted was nil, so a caller can tell a
            ' sent-but-empty flag from an absent one by checking this flag alongside HasValue.
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            ' Stores whatever object is passed, without conversion; callers reading NewValue must
            ' test its runtime type before casting.
            Me.newValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
End Class
