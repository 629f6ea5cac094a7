' Data classes for six record types in the sforce enterprise SOAP namespace. Each is a Partial
' class derived from sObject that keeps its values in private backing fields behind get/set
' properties with no logic of their own. XmlSerializer converts instances to SOAP elements and
' back. Every element-mapped property has IsNullable:=true, so a reference left as Nothing is
' written as an empty xsi:nil element rather than left out. Each nullable Date, Boolean or Integer
' is paired with an XmlIgnore'd Specified flag, which decides whether that element is written and
' is set when the element is read. Related records appear both as Id strings and as nested
' objects, and child lists as QueryResult values; setting one form never updates the other.
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Product2
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Child records of the product are held as a QueryResult rather than an array. Like every
    ''' QueryResult field in this class, it stays Nothing until a caller assigns it or the
    ''' serializer fills it from a response element of the same name.
    ''' </summary>
    Private activityHistoriesField As SFDCService.QueryResult

    Private assetsField As SFDCService.QueryResult

    Private attachedContentDocumentsField As SFDCService.QueryResult

    Private attachmentsField As SFDCService.QueryResult

    Private combinedAttachmentsField As SFDCService.QueryResult

    ''' <summary>
    ''' Nested User object for the creating user, kept apart from createdByIdField, which holds only
    ''' that user's Id string. Neither setter touches the other field, so the two can disagree if
    ''' only one is assigned.
    ''' </summary>
    Private createdByField As SFDCService.User

    Private createdByIdField As String

    ''' <summary>
    ''' Nullable so a missing or nil date can be told apart from a real one. Whether it is written
    ''' at all is decided by createdDateFieldSpecified, not by whether this holds a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' Presence flag for createdDateField that the serializer consults. A new instance starts with
    ''' False, so CreatedDate is left out of outgoing XML until a caller sets CreatedDateSpecified
    ''' to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    Private eventsField As SFDCService.QueryResult

    Private familyField As String

    Private feedSubscriptionsForEntityField As SFDCService.QueryResult

    Private feedsField As SFDCService.QueryResult

    ''' <summary>
    ''' Three-valued: True, False or Nothing. With isActiveFieldSpecified True and this Nothing, the
    ''' element goes out as xsi:nil. With the flag False, nothing is sent whatever this holds.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)

    Private isActiveFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As SFDCService.User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Plain string with no length, format or emptiness check in this class. An empty string is
    ''' sent as an empty element, while Nothing is sent as xsi:nil.
    ''' </summary>
    Private nameField As String

    Private notesField As SFDCService.QueryResult

    Private notesAndAttachmentsField As SFDCService.QueryResult

    Private openActivitiesField As SFDCService.QueryResult

    ''' <summary>
    ''' Child list of price entries for this product, held as a QueryResult like the other
    ''' relationship lists. It is independent of pricebookEntries on any other object.
    ''' </summary>
    Private pricebookEntriesField As SFDCService.QueryResult

    Private processInstancesField As SFDCService.QueryResult

    Private processStepsField As SFDCService.QueryResult

    Private productCodeField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private tasksField As SFDCService.QueryResult

    ''' <summary>
    ''' Single nested object rather than a QueryResult, so it maps to one element, not a list. It
    ''' defaults to Nothing and is then written as nil.
    ''' </summary>
    Private userRecordAccessField As SFDCService.UserRecordAccess

    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an ActivityHistories element carrying
    ''' xsi:nil="true" instead of dropping the element. This holds for every reference-typed
    ''' property in the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActivityHistories() As SFDCService.QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            ' Stores the caller's reference, not a copy, so later changes to that QueryResult
            ' object are visible through this property too.
            Me.activityHistoriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Assets() As SFDCService.QueryResult
        Get
            Return Me.assetsField
        End Get
        Set
            Me.assetsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As SFDCService.QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As SFDCService.QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As SFDCService.QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' Carries the whole creating-user record when one is present. The Id-only form lives in
    ''' CreatedById and is serialized as a separate element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' To send a date, set both CreatedDate and CreatedDateSpecified = True. For example, a date
    ''' assigned with CreatedDateSpecified still False produces no CreatedDate element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date here does not change CreatedDateSpecified; the flag must be set
            ' separately for the value to reach the wire.
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer pairs it with CreatedDate by
    ''' the Specified suffix, reads it when writing, and sets it to True when a CreatedDate element
    ''' is read in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Events() As SFDCService.QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Family() As String
        Get
            Return Me.familyField
        End Get
        Set
            Me.familyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As SFDCService.QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Feeds() As SFDCService.QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a response that contains an IsActive element sets IsActiveSpecified to True. This
    ''' happens even when the element is nil, which leaves IsActive as Nothing, so check the flag
    ''' and HasValue separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for IsActive to be written. With True and IsActive Nothing, the output is a nil
    ''' element rather than an omitted one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nested record for the last modifying user, paired with LastModifiedById. The same
    ''' separate-storage rule as CreatedBy applies.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As SFDCService.User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False like every Specified flag here, so LastModifiedDate is omitted on send
    ''' unless this is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Example: a new Product2 with only Name = "Widget" writes the Name element, a nil element for
    ''' each of the other 23 reference-typed properties, and none of the five nullable-value
    ''' properties, because their Specified flags are still False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As SFDCService.QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As SFDCService.QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OpenActivities() As SFDCService.QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
        End Set
    End Property

    ''' <summary>
    ''' Relationship list getter and setter only; no paging or loading happens in this class, and
    ''' the QueryResult is returned exactly as stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PricebookEntries() As SFDCService.QueryResult
        Get
            Return Me.pricebookEntriesField
        End Get
        Set
            Me.pricebookEntriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As SFDCService.QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As SFDCService.QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set
            Me.productCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable timestamp that follows the Specified pattern; it is written only when
    ''' SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Tasks() As SFDCService.QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns whatever nested access object was assigned or read in, or Nothing if the response
    ''' had no such element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As SFDCService.UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class ProcessInstanceWorkitem
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Record type for a pending item in an approval process. Actor and OriginalActor are typed as
    ''' Name rather than User, while their Id strings sit alongside in separate fields.
    ''' </summary>
    Private actorField As SFDCService.Name

    Private actorIdField As String

    Private createdByField As SFDCService.User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Name-typed counterpart of originalActorIdField. It is stored and serialized independently of
    ''' actorField, so the two actors can differ.
    ''' </summary>
    Private originalActorField As SFDCService.Name

    Private originalActorIdField As String

    ''' <summary>
    ''' Back-reference to the owning ProcessInstance as a full nested object. processInstanceIdField
    ''' carries only its Id, and neither is derived from the other.
    ''' </summary>
    Private processInstanceField As SFDCService.ProcessInstance

    Private processInstanceIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Actor uses the Name shape rather than User, so code expecting a User here needs a different
    ''' type check. Nothing is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Actor() As SFDCService.Name
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActorId() As String
        Get
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Raise this after setting CreatedDate, or the date is not sent; it is set automatically when
    ''' a CreatedDate element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable Boolean: Nothing, True and False are three distinct states, and IsDeletedSpecified
    ''' controls whether any of them is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActor() As SFDCService.Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a whole ProcessInstance record, whose own Workitems property is a QueryResult. The two
    ''' objects are linked only if a caller or the serializer sets both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstance() As SFDCService.ProcessInstance
        Get
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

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

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class ProcessInstance
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Record type for a run of an approval process against one target record. It carries three
    ''' child lists (Steps, Workitems, StepsAndWorkitems) and a Name-typed target next to its Id
    ''' string.
    ''' </summary>
    Private createdByField As SFDCService.User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As SFDCService.User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Free-form status string; no set of allowed values is checked in this class, so any string,
    ''' including empty, is accepted and sent as is.
    ''' </summary>
    Private statusField As String

    ''' <summary>
    ''' Child list of completed step records, separate from workitemsField and
    ''' stepsAndWorkitemsField. Each is assigned and serialized on its own.
    ''' </summary>
    Private stepsField As SFDCService.QueryResult

    ''' <summary>
    ''' Combined child list; nothing here merges it from stepsField and workitemsField, so it holds
    ''' only what was assigned or read.
    ''' </summary>
    Private stepsAndWorkitemsField As SFDCService.QueryResult

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Target is typed as Name, so it can describe a record of any type. targetObjectIdField holds
    ''' only the Id.
    ''' </summary>
    Private targetObjectField As SFDCService.Name

    Private targetObjectIdField As String

    Private workitemsField As SFDCService.QueryResult

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so IsDeleted is not sent unless this is set; on read it turns True
    ''' whenever an IsDeleted element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As SFDCService.User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored status string as is, with no trimming or case change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Steps() As SFDCService.QueryResult
        Get
            Return Me.stepsField
        End Get
        Set
            Me.stepsField = value
        End Set
    End Property

    ''' <summary>
    ''' Nil on send when Nothing, like the other two child lists. A caller filling only Steps leaves
    ''' this property nil in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StepsAndWorkitems() As SFDCService.QueryResult
        Get
            Return Me.stepsAndWorkitemsField
        End Get
        Set
            Me.stepsAndWorkitemsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Name-typed nested target record. Setting it does not update TargetObjectId, and vice versa.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TargetObject() As SFDCService.Name
        Get
            Return Me.targetObjectField
        End Get
        Set
            Me.targetObjectField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TargetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Workitems() As SFDCService.QueryResult
        Get
            Return Me.workitemsField
        End Get
        Set
            Me.workitemsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class ProcessInstanceStep
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Record type for one completed step of an approval process. Compared with
    ''' ProcessInstanceWorkitem it adds Comments and StepStatus and has no IsDeleted member.
    ''' </summary>
    Private actorField As SFDCService.Name

    Private actorIdField As String

    ''' <summary>
    ''' Free-text string taken and returned unchanged. Nothing sends nil, while an empty string
    ''' sends an empty element.
    ''' </summary>
    Private commentsField As String

    Private createdByField As SFDCService.User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private originalActorField As SFDCService.Name

    Private originalActorIdField As String

    Private processInstanceField As SFDCService.ProcessInstance

    Private processInstanceIdField As String

    ''' <summary>
    ''' Status of this single step as a plain string, kept apart from the parent ProcessInstance's
    ''' own Status.
    ''' </summary>
    Private stepStatusField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Actor() As SFDCService.Name
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActorId() As String
        Get
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
        End Set
    End Property

    ''' <summary>
    ''' No length limit or sanitizing is applied here; the text is serialized exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActor() As SFDCService.Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Nested parent record. A step and its ProcessInstance are separate objects, and assigning one
    ''' does not place the step in the parent's Steps list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstance() As SFDCService.ProcessInstance
        Get
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Step status string with no allowed-value check, returned exactly as stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StepStatus() As String
        Get
            Return Me.stepStatusField
        End Get
        Set
            Me.stepStatusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    ''' <summary>
    ''' Governs whether SystemModstamp is written; it is set automatically to True when the
    ''' serializer reads that element.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class ProcessInstanceHistory
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Record type that merges the step and workitem shapes. It has Actor, Comments and StepStatus
    ''' plus IsPending, RemindersSent and a Name-typed target. Four nullable values follow the
    ''' Specified pattern.
    ''' </summary>
    Private actorField As SFDCService.Name

    Private actorIdField As String

    Private commentsField As String

    Private createdByField As SFDCService.User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Nullable Boolean with its own Specified flag. Nothing and False are different states, and
    ''' both are sent only if isPendingFieldSpecified is True.
    ''' </summary>
    Private isPendingField As System.Nullable(Of Boolean)

    Private isPendingFieldSpecified As Boolean

    Private originalActorField As SFDCService.Name

    Private originalActorIdField As String

    Private processInstanceField As SFDCService.ProcessInstance

    Private processInstanceIdField As String

    ''' <summary>
    ''' Nullable count. With RemindersSentSpecified True, 0 is sent as a zero element and Nothing as
    ''' nil, so "no reminders" and "unknown" stay distinct.
    ''' </summary>
    Private remindersSentField As System.Nullable(Of Integer)

    Private remindersSentFieldSpecified As Boolean

    Private stepStatusField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private targetObjectField As SFDCService.Name

    Private targetObjectIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Actor() As SFDCService.Name
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActorId() As String
        Get
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Check IsPendingSpecified before trusting Nothing here. Nothing with the flag False means the
    ''' element was absent, while Nothing with the flag True means it was nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPending() As System.Nullable(Of Boolean)
        Get
            Return Me.isPendingField
        End Get
        Set
            Me.isPendingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPendingSpecified() As Boolean
        Get
            Return Me.isPendingFieldSpecified
        End Get
        Set
            Me.isPendingFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActor() As SFDCService.Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstance() As SFDCService.ProcessInstance
        Get
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer is the full range of the type; no bounds or sign check is made, so a negative value
    ''' would be sent unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RemindersSent() As System.Nullable(Of Integer)
        Get
            Return Me.remindersSentField
        End Get
        Set
            Me.remindersSentField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for RemindersSent to be written. Example: RemindersSent = 3 with this False
    ''' sends no RemindersSent element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RemindersSentSpecified() As Boolean
        Get
            Return Me.remindersSentFieldSpecified
        End Get
        Set
            Me.remindersSentFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StepStatus() As String
        Get
            Return Me.stepStatusField
        End Get
        Set
            Me.stepStatusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Name-typed nested target, stored independently of TargetObjectId, which holds only the Id
    ''' string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TargetObject() As SFDCService.Name
        Get
            Return Me.targetObjectField
        End Get
        Set
            Me.targetObjectField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TargetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Pricebook2History
    Inherits SFDCService.sObject

    ''' <summary>
    ''' Change-history record for a price book. It stores the changed field's name and its old and
    ''' new values as untyped Objects. Unlike the other types, CreatedBy is typed as Name here
    ''' rather than User.
    ''' </summary>
    Private createdByField As SFDCService.Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Name of the changed field, held as a plain string; nothing here checks it against
    ''' Pricebook2's members.
    ''' </summary>
    Private fieldField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    ''' <summary>
    ''' Typed Object, so the serializer writes an xsi:type attribute with the value to record its
    ''' runtime type and uses it on read to pick the .NET type.
    ''' </summary>
    Private newValueField As Object

    Private oldValueField As Object

    ''' <summary>
    ''' Nested record being tracked, paired with pricebook2IdField. Neither is filled from the
    ''' other.
    ''' </summary>
    Private pricebook2Field As SFDCService.Pricebook2

    Private pricebook2IdField As String

    ''' <summary>
    ''' Name-typed here, so code that reads CreatedBy as a User on other record types needs a
    ''' different cast for this one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As SFDCService.Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored field-name string; Nothing here is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Any object can be assigned. Built-in XML schema types round-trip as their matching .NET
    ''' types, while a type the serializer does not know cannot be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
        End Set
    End Property

    ''' <summary>
    ''' Same untyped handling as NewValue. The two are independent, so either can be Nothing while
    ''' the other holds a value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Pricebook2() As SFDCService.Pricebook2
        Get
            Return Me.pricebook2Field
        End Get
        Set
            Me.pricebook2Field = value
        End Set
    End Property

    ''' <summary>
    ''' Id string of the tracked price book, serialized as its own element whether or not Pricebook2
    ''' is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Pricebook2Id() As String
        Get
            Return Me.pricebook2IdField
        End Get
        Set
            Me.pricebook2IdField = value
        End Set
    End Property
End Class
