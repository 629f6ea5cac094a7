' Declares four XML-serializable record classes (Product2, ProcessInstanceWorkitem,
' ProcessInstance and ProcessInstanceStep) in the urn:sobject.enterprise.soap.sforce.com
' namespace, each deriving from sObject. Each class keeps its data in private fields behind public
' properties whose setters store the value and then call RaisePropertyChanged with the property's
' own name. XmlSerializer reads and writes the properties as child elements in the sequence fixed
' by each Order value. Date and Boolean members are Nullable and paired with an XmlIgnore'd
' ...Specified Boolean that decides whether the element is written at all. The process classes
' point at one another both by object reference and by Id string. With Option Strict Off, implicit
' narrowing conversions and late binding compile, so type mismatches here surface at run time
' rather than at build.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization



<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Product2
    Inherits sObject
    
    ''' <summary>
    ''' Backing fields start as Nothing, or False for the Specified flags, and nothing in this class
    ''' initializes them. A freshly constructed Product2 therefore has no related records loaded
    ''' until a caller or the deserializer assigns them.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    Private assetsField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable(Of Date) lets the field tell "no value" apart from Date.MinValue. Whether the
    ''' element appears in the XML is decided by the companion flag below, not by whether this field
    ''' holds a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean member named after another member plus "Specified" as that
    ''' member's presence flag. While this is False the CreatedDate element is left out of the
    ''' output, even if createdDateField holds a date.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private eventsField As QueryResult
    
    Private familyField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    ''' <summary>
    ''' This field can be in three states: True, False or Nothing. Nothing is written as an xsi:nil
    ''' element, but only when isActiveFieldSpecified is also True.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private openActivitiesField As QueryResult
    
    Private pricebookEntriesField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private productCodeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    ''' <summary>
    ''' This is the only member of Product2 whose type is UserRecordAccess. It is serialized last,
    ''' at Order 28.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Order values must be given on every serialized element of a class once any of them uses one.
    ''' Here they run 0 to 28 in alphabetical property order, so adding a member means giving it a
    ''' free position and keeping the numbers consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            ' The getter hands back this same QueryResult instance, not a copy, because it is a
            ' reference type. Changes a caller makes to the returned object are seen by this
            ' record and by anything later serialized from it.
            Me.activityHistoriesField = value
            ' The literal must match the property name exactly. Renaming the property without
            ' updating the string leaves RaisePropertyChanged receiving the old name.
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Assets() As QueryResult
        Get
            Return Me.assetsField
        End Get
        Set
            Me.assetsField = value
            Me.RaisePropertyChanged("Assets")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy holds the related User object and CreatedById (Order 6) holds its Id string.
    ''' Nothing here keeps the two in step, so setting one leaves the other unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' Assigning a date here does not set CreatedDateSpecified. To send a date, set both: for
    ''' example, CreatedDate = a date with CreatedDateSpecified still False produces no CreatedDate
    ''' element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' XmlIgnore keeps the flag itself out of the XML while XmlSerializer still uses it for
    ''' CreatedDate. On deserialization the serializer sets it to True when a CreatedDate element is
    ''' read, so False after a read means the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own change notification, separate from the one for
            ' CreatedDate. A listener watching only "CreatedDate" does not hear when presence
            ' alone changes.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    ''' <summary>
    ''' For String members like this one there is no Specified flag. With IsNullable true, Nothing
    ''' is written as an element marked xsi:nil="true" rather than being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Family() As String
        Get
            Return Me.familyField
        End Get
        Set
            Me.familyField = value
            Me.RaisePropertyChanged("Family")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' Outcomes on output: IsActiveSpecified False gives no element, whatever the value. True with
    ''' IsActive = Nothing gives an xsi:nil element. True with IsActive = False gives the element
    ''' with the value false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    ''' <summary>
    ''' IsActiveSpecified and IsActive are independent properties with independent notifications.
    ''' Clearing IsActive to Nothing does not clear this flag, nor the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsDeleted follows the same three-state Nullable plus Specified pattern as IsActive. Its
    ''' positions are Order 14 for the value, with the flag unordered because it is ignored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' Name here is a String property on Product2. It is unrelated to the class Name used as the
    ''' type of Actor and TargetObject in the process classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    ''' <summary>
    ''' PricebookEntries, like the other QueryResult members, is a nested result element. It stays
    ''' Nothing when the source XML carries no such element, so callers must null-check before
    ''' reading it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property PricebookEntries() As QueryResult
        Get
            Return Me.pricebookEntriesField
        End Get
        Set
            Me.pricebookEntriesField = value
            Me.RaisePropertyChanged("PricebookEntries")
        End Set
    End Property
    
    ''' <summary>
    ''' ProcessInstances and ProcessSteps (Order 24) let a Product2 carry the
    ''' ProcessInstance-related records declared further down, as QueryResult wrappers rather than
    ''' typed arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set
            Me.productCodeField = value
            Me.RaisePropertyChanged("ProductCode")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is paired with SystemModstampSpecified below. It is the last value-type
    ''' member of Product2 to need both parts set before it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' As with the other Specified flags, it is set to True by XmlSerializer on reading a
    ''' SystemModstamp element. Otherwise it keeps its default of False.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    ''' <summary>
    ''' The property has the same name as its type. Inside this class the bare name UserRecordAccess
    ''' in the As clause still resolves to the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class ProcessInstanceWorkitem
    Inherits sObject
    
    ''' <summary>
    ''' In ProcessInstanceWorkitem, Actor and OriginalActor are both held as Name objects alongside
    ''' separate Id strings. That gives two object/Id pairs that are set and notified independently.
    ''' </summary>
    Private actorField As Name
    
    Private actorIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' OriginalActor and OriginalActorId are separate from Actor and ActorId. Setting one pair
    ''' leaves the other as it was, so the two can hold different records.
    ''' </summary>
    Private originalActorField As Name
    
    Private originalActorIdField As String
    
    ''' <summary>
    ''' processInstanceField links a work item to its ProcessInstance by object, and
    ''' processInstanceIdField below links it by Id. The two are not kept consistent with each other
    ''' by this class.
    ''' </summary>
    Private processInstanceField As ProcessInstance
    
    Private processInstanceIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Numbering restarts at 0 in each class because Order applies within a single type's elements.
    ''' ProcessInstanceWorkitem runs from Actor at 0 to SystemModstamp at 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Actor() As Name
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
            Me.RaisePropertyChanged("Actor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ActorId() As String
        Get
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
            Me.RaisePropertyChanged("ActorId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedBy() As User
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
    
    ''' <summary>
    ''' CreatedDate on a work item has the same rule as elsewhere: the date is written only when
    ''' CreatedDateSpecified is True.
    ''' </summary>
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
    
    ''' <summary>
    ''' The flag defaults to False, so a work item built in code omits CreatedDate from its XML
    ''' until the flag is set.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OriginalActor() As Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
            Me.RaisePropertyChanged("OriginalActor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
            Me.RaisePropertyChanged("OriginalActorId")
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with the ProcessInstance class. Within this class the As clause
    ''' refers to the type, and Me.ProcessInstance refers to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ProcessInstance() As ProcessInstance
        Get
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
            Me.RaisePropertyChanged("ProcessInstance")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
            Me.RaisePropertyChanged("ProcessInstanceId")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is Order 10 and the highest position in this class. A new serialized member
    ''' would take 11 or require renumbering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
End Class

<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
Partial Public Class ProcessInstance
    Inherits sObject
    
    ''' <summary>
    ''' ProcessInstance has no Actor fields. It holds a Status string, a TargetObject/TargetObjectId
    ''' pair and three QueryResult collections: Steps, StepsAndWorkitems and Workitems.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' statusField is a plain String with no validation or allowed-value check in this class. Any
    ''' text, including Nothing, is accepted and serialized.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' Steps, StepsAndWorkitems and Workitems are held as three independent QueryResult references.
    ''' Nothing here derives the combined collection from the other two or checks that they agree.
    ''' </summary>
    Private stepsField As QueryResult
    
    Private stepsAndWorkitemsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' targetObjectField is a Name object, and targetObjectIdField just below is its Id string.
    ''' Each is assigned separately.
    ''' </summary>
    Private targetObjectField As Name
    
    Private targetObjectIdField As String
    
    Private workitemsField As QueryResult
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    ''' Status on a ProcessInstance is serialized at Order 7. Nothing, with IsNullable true, is
    ''' written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    ''' <summary>
    ''' Steps is the result element expected to hold ProcessInstanceStep records. The QueryResult
    ''' type itself does not restrict what records it contains.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Steps() As QueryResult
        Get
            Return Me.stepsField
        End Get
        Set
            Me.stepsField = value
            Me.RaisePropertyChanged("Steps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property StepsAndWorkitems() As QueryResult
        Get
            Return Me.stepsAndWorkitemsField
        End Get
        Set
            Me.stepsAndWorkitemsField = value
            Me.RaisePropertyChanged("StepsAndWorkitems")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' TargetObject is typed as Name, not as a specific record class, so it can refer to any record
    ''' type that Name represents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property TargetObject() As Name
        Get
            Return Me.targetObjectField
        End Get
        Set
            Me.targetObjectField = value
            Me.RaisePropertyChanged("TargetObject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property TargetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
            Me.RaisePropertyChanged("TargetObjectId")
        End Set
    End Property
    
    ''' <summary>
    ''' Workitems is the last element, at Order 13. It pairs with ProcessInstanceWorkitem, whose
    ''' ProcessInstance property points back to the owning instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Workitems() As QueryResult
        Get
            Return Me.workitemsField
        End Get
        Set
            Me.workitemsField = value
            Me.RaisePropertyChanged("Workitems")
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class ProcessInstanceStep
    Inherits sObject
    
    ''' <summary>
    ''' ProcessInstanceStep repeats the work item's Actor/OriginalActor and ProcessInstance link
    ''' layout. It adds Comments and StepStatus strings and drops IsDeleted.
    ''' </summary>
    Private actorField As Name
    
    Private actorIdField As String
    
    ''' <summary>
    ''' commentsField is free text with no length or content check here. It is written as an xsi:nil
    ''' element when Nothing.
    ''' </summary>
    Private commentsField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private originalActorField As Name
    
    Private originalActorIdField As String
    
    Private processInstanceField As ProcessInstance
    
    Private processInstanceIdField As String
    
    ''' <summary>
    ''' stepStatusField, like ProcessInstance.Status, is an unchecked String whose allowed values
    ''' are not enforced by this class.
    ''' </summary>
    Private stepStatusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Actor() As Name
        Get
            Return Me.actorField
        End Get
        Set
            Me.actorField = value
            Me.RaisePropertyChanged("Actor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ActorId() As String
        Get
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
            Me.RaisePropertyChanged("ActorId")
        End Set
    End Property
    
    ''' <summary>
    ''' Comments sits at Order 2, between ActorId and CreatedBy. Moving it changes the element
    ''' sequence the serializer writes and expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
            Me.RaisePropertyChanged("Comments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OriginalActor() As Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
            Me.RaisePropertyChanged("OriginalActor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
            Me.RaisePropertyChanged("OriginalActorId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ProcessInstance() As ProcessInstance
        Get
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
            Me.RaisePropertyChanged("ProcessInstance")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
            Me.RaisePropertyChanged("ProcessInstanceId")
        End Set
    End Property
    
    ''' <summary>
    ''' StepStatus is Order 10. In this class it is the only serialized member between
    ''' ProcessInstanceId and SystemModstamp.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property StepStatus() As String
        Get
            Return Me.stepStatusField
        End Get
        Set
            Me.stepStatusField = value
            Me.RaisePropertyChanged("StepStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp (Order 11) is the last element of ProcessInstanceStep. It is written only
    ''' while SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    ''' This is the last Specified flag in the file. Like the others, it carries XmlIgnore so it
    ''' never appears as an element itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Changing the flag alone raises "SystemModstampSpecified" but does not alter or
            ' notify the SystemModstamp value.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
