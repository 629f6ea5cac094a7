' Holds one Event record as a bag of values that XmlSerializer writes to and reads from elements
' in the urn:sobject.enterprise.soap.sforce.com namespace, on top of its sObject base. Every
' property takes the same path: the getter returns its private backing field, and the setter
' stores the value and then calls the inherited RaisePropertyChanged with the property's own name.
' Each value-typed member is paired with a Boolean XxxSpecified property. The serializer reads
' that flag to decide whether the element is written at all, so a caller must set both halves for
' a value to be sent. Elements go out in the fixed sequence given by the Order numbers, 0 through
' 53 with no gaps.
Option Strict On
Option Explicit On



''' <summary>
''' Serializable lets runtime serialization copy the private fields. XmlType places the type in the
''' SOAP namespace. Because it gives no TypeName, the XML type name comes from the class name.
''' DebuggerStepThrough makes the debugger step over these one-line accessors.
''' DesignerCategory("code") keeps design tools from treating the class as a visual component.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class [Event]
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed fields like this QueryResult have no Specified partner, because Nothing
    ''' already marks the absent case. Their properties set IsNullable:=true, so the serializer
    ''' writes Nothing as an element carrying xsi:nil="true" instead of leaving it out.
    ''' </summary>
    Private acceptedEventRelationsField As QueryResult
    
    ''' <summary>
    ''' Account and AccountId are stored independently. Assigning an Account object does not fill
    ''' AccountId, and changing AccountId does not clear Account, so a caller that needs them
    ''' consistent must set both.
    ''' </summary>
    Private accountField As Account
    
    Private accountIdField As String
    
    ''' <summary>
    ''' Two separate notions of "no value" exist for this field: the Nullable can lack a value, and
    ''' the Specified flag can be False. If a date is set but the flag stays False, nothing is
    ''' written. If the flag is True and the field is Nothing, an element with xsi:nil is written.
    ''' </summary>
    Private activityDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A Boolean field starts as False, so a freshly created Event writes none of its value-typed
    ''' elements until the matching Specified flags are switched on.
    ''' </summary>
    Private activityDateFieldSpecified As Boolean
    
    Private activityDateTimeField As System.Nullable(Of Date)
    
    Private activityDateTimeFieldSpecified As Boolean
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' CreatedBy and CreatedById follow the same independent-pair rule as Account and AccountId:
    ''' neither setter touches the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private declinedEventRelationsField As QueryResult
    
    Private descriptionField As String
    
    ''' <summary>
    ''' DurationInMinutes is never checked or derived here. Zero, negative or very large values are
    ''' stored and sent exactly as given.
    ''' </summary>
    Private durationInMinutesField As System.Nullable(Of Integer)
    
    Private durationInMinutesFieldSpecified As Boolean
    
    Private endDateTimeField As System.Nullable(Of Date)
    
    Private endDateTimeFieldSpecified As Boolean
    
    Private eventRelationsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private groupEventTypeField As String
    
    Private isAllDayEventField As System.Nullable(Of Boolean)
    
    Private isAllDayEventFieldSpecified As Boolean
    
    Private isArchivedField As System.Nullable(Of Boolean)
    
    Private isArchivedFieldSpecified As Boolean
    
    Private isChildField As System.Nullable(Of Boolean)
    
    Private isChildFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isGroupEventField As System.Nullable(Of Boolean)
    
    Private isGroupEventFieldSpecified As Boolean
    
    Private isPrivateField As System.Nullable(Of Boolean)
    
    Private isPrivateFieldSpecified As Boolean
    
    Private isRecurrenceField As System.Nullable(Of Boolean)
    
    Private isRecurrenceFieldSpecified As Boolean
    
    Private isReminderSetField As System.Nullable(Of Boolean)
    
    Private isReminderSetFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private locationField As String
    
    ''' <summary>
    ''' Owner, What and Who are typed Name, unlike CreatedBy and LastModifiedBy, which use User.
    ''' Code reading these three gets only what Name exposes.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private recurrenceActivityIdField As String
    
    Private recurrenceDayOfMonthField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfMonthFieldSpecified As Boolean
    
    ''' <summary>
    ''' The mask is held as a plain Integer. This class reads no bits from it, so whatever number is
    ''' assigned is passed through unchanged.
    ''' </summary>
    Private recurrenceDayOfWeekMaskField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfWeekMaskFieldSpecified As Boolean
    
    Private recurrenceEndDateOnlyField As System.Nullable(Of Date)
    
    Private recurrenceEndDateOnlyFieldSpecified As Boolean
    
    Private recurrenceInstanceField As String
    
    Private recurrenceIntervalField As System.Nullable(Of Integer)
    
    Private recurrenceIntervalFieldSpecified As Boolean
    
    ''' <summary>
    ''' RecurrenceMonthOfYear is a String, so unlike the integer recurrence fields it has no
    ''' Specified flag. Leaving it Nothing produces a nil element rather than an omitted one.
    ''' </summary>
    Private recurrenceMonthOfYearField As String
    
    Private recurrenceStartDateTimeField As System.Nullable(Of Date)
    
    Private recurrenceStartDateTimeFieldSpecified As Boolean
    
    Private recurrenceTimeZoneSidKeyField As String
    
    Private recurrenceTypeField As String
    
    Private recurringEventsField As QueryResult
    
    Private reminderDateTimeField As System.Nullable(Of Date)
    
    Private reminderDateTimeFieldSpecified As Boolean
    
    Private showAsField As String
    
    Private startDateTimeField As System.Nullable(Of Date)
    
    Private startDateTimeFieldSpecified As Boolean
    
    Private subjectField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private undecidedEventRelationsField As QueryResult
    
    Private whatField As Name
    
    Private whatIdField As String
    
    Private whoField As Name
    
    Private whoIdField As String
    
    ''' <summary>
    ''' Every serialized member in this class carries an explicit Order. XmlSerializer rejects a
    ''' class where only some members are ordered, so any new serialized property must get an Order
    ''' too, or creating the serializer fails. Changing a number changes the element sequence on the
    ''' wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AcceptedEventRelations() As QueryResult
        Get
            Return Me.acceptedEventRelationsField
        End Get
        Set
            Me.acceptedEventRelationsField = value
            ' The notification is raised after the field is stored, so a handler that reads
            ' AcceptedEventRelations sees the new value. It fires on every assignment, even when
            ' the same value is assigned again, because no comparison is made.
            Me.RaisePropertyChanged("AcceptedEventRelations")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
            ' XmlSerializer fills an object through these public setters, so this notification
            ' also fires for each element read during deserialization.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" writes this value as an xs:date. Any time of day in the Date is dropped
    ''' when written, and a value read back carries midnight as its time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=3)>  _
    Public Property ActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.activityDateField
        End Get
        Set
            Me.activityDateField = value
            Me.RaisePropertyChanged("ActivityDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by the naming
    ''' convention of property name plus "Specified", so renaming either property breaks the link
    ''' without an error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivityDateSpecified() As Boolean
        Get
            Return Me.activityDateFieldSpecified
        End Get
        Set
            Me.activityDateFieldSpecified = value
            Me.RaisePropertyChanged("ActivityDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Without a DataType, this Date is written as a full xs:dateTime, time included. That differs
    ''' from ActivityDate just above, which keeps only the day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ActivityDateTime() As System.Nullable(Of Date)
        Get
            Return Me.activityDateTimeField
        End Get
        Set
            Me.activityDateTimeField = value
            Me.RaisePropertyChanged("ActivityDateTime")
        End Set
    End Property
    
    ''' <summary>
    ''' When reading XML, the serializer sets this flag to True whenever the ActivityDateTime
    ''' element is present, including when it arrives as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivityDateTimeSpecified() As Boolean
        Get
            Return Me.activityDateTimeFieldSpecified
        End Get
        Set
            Me.activityDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("ActivityDateTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other QueryResult members, this is carried as a single nested element at its Order
    ''' position. Nothing here loads or refreshes its contents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Assigning a User here leaves CreatedById as it was, and the reverse also holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Setting CreatedDate alone is not enough to send it: CreatedDateSpecified must also be True,
    ''' or the element is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Accepted, declined and undecided relations sit in three separate QueryResult members. This
    ''' class never moves an entry between them or checks them against EventRelations.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property DeclinedEventRelations() As QueryResult
        Get
            Return Me.declinedEventRelationsField
        End Get
        Set
            Me.declinedEventRelationsField = value
            Me.RaisePropertyChanged("DeclinedEventRelations")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' For DurationInMinutes to be sent, DurationInMinutesSpecified must be True. A value of 0 with
    ''' the flag set is written as 0, which is different from the omitted case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property DurationInMinutes() As System.Nullable(Of Integer)
        Get
            Return Me.durationInMinutesField
        End Get
        Set
            Me.durationInMinutesField = value
            Me.RaisePropertyChanged("DurationInMinutes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationInMinutesSpecified() As Boolean
        Get
            Return Me.durationInMinutesFieldSpecified
        End Get
        Set
            Me.durationInMinutesFieldSpecified = value
            Me.RaisePropertyChanged("DurationInMinutesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' EndDateTime is not computed from StartDateTime plus DurationInMinutes. Setting StartDateTime
    ''' and a duration of 30 leaves EndDateTime as Nothing unless it is assigned too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property EndDateTime() As System.Nullable(Of Date)
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
            Me.RaisePropertyChanged("EndDateTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateTimeSpecified() As Boolean
        Get
            Return Me.endDateTimeFieldSpecified
        End Get
        Set
            ' Each Specified setter raises its own notification under the name ending in
            ' "Specified". Listeners watching EndDateTime therefore do not hear about flag
            ' changes.
            Me.endDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("EndDateTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property EventRelations() As QueryResult
        Get
            Return Me.eventRelationsField
        End Get
        Set
            Me.eventRelationsField = value
            Me.RaisePropertyChanged("EventRelations")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property GroupEventType() As String
        Get
            Return Me.groupEventTypeField
        End Get
        Set
            Me.groupEventTypeField = value
            Me.RaisePropertyChanged("GroupEventType")
        End Set
    End Property
    
    ''' <summary>
    ''' This Nullable Boolean, together with its flag, gives four outcomes. With the flag False,
    ''' nothing is written. With the flag True, Nothing is written as nil, and True or False are
    ''' written as values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property IsAllDayEvent() As System.Nullable(Of Boolean)
        Get
            Return Me.isAllDayEventField
        End Get
        Set
            Me.isAllDayEventField = value
            Me.RaisePropertyChanged("IsAllDayEvent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAllDayEventSpecified() As Boolean
        Get
            Return Me.isAllDayEventFieldSpecified
        End Get
        Set
            Me.isAllDayEventFieldSpecified = value
            Me.RaisePropertyChanged("IsAllDayEventSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsArchived follows the same pattern as IsAllDayEvent. This class never ties it to IsDeleted
    ''' or any other member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property IsArchived() As System.Nullable(Of Boolean)
        Get
            Return Me.isArchivedField
        End Get
        Set
            Me.isArchivedField = value
            Me.RaisePropertyChanged("IsArchived")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsArchivedSpecified() As Boolean
        Get
            Return Me.isArchivedFieldSpecified
        End Get
        Set
            Me.isArchivedFieldSpecified = value
            Me.RaisePropertyChanged("IsArchivedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property IsChild() As System.Nullable(Of Boolean)
        Get
            Return Me.isChildField
        End Get
        Set
            Me.isChildField = value
            Me.RaisePropertyChanged("IsChild")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsChildSpecified() As Boolean
        Get
            Return Me.isChildFieldSpecified
        End Get
        Set
            Me.isChildFieldSpecified = value
            Me.RaisePropertyChanged("IsChildSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading XML that lacks an IsDeleted element leaves both this value and IsDeletedSpecified at
    ''' their defaults, Nothing and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' IsGroupEvent is stored independently of GroupEventType and of the relation collections.
    ''' Changing one does not adjust the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property IsGroupEvent() As System.Nullable(Of Boolean)
        Get
            Return Me.isGroupEventField
        End Get
        Set
            Me.isGroupEventField = value
            Me.RaisePropertyChanged("IsGroupEvent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsGroupEventSpecified() As Boolean
        Get
            Return Me.isGroupEventFieldSpecified
        End Get
        Set
            Me.isGroupEventFieldSpecified = value
            Me.RaisePropertyChanged("IsGroupEventSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property IsPrivate() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrivateField
        End Get
        Set
            Me.isPrivateField = value
            Me.RaisePropertyChanged("IsPrivate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrivateSpecified() As Boolean
        Get
            Return Me.isPrivateFieldSpecified
        End Get
        Set
            Me.isPrivateFieldSpecified = value
            Me.RaisePropertyChanged("IsPrivateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsRecurrence does not gate the Recurrence members below. Each of those is written according
    ''' to its own value or Specified flag, whatever IsRecurrence holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property IsRecurrence() As System.Nullable(Of Boolean)
        Get
            Return Me.isRecurrenceField
        End Get
        Set
            Me.isRecurrenceField = value
            Me.RaisePropertyChanged("IsRecurrence")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsRecurrenceSpecified() As Boolean
        Get
            Return Me.isRecurrenceFieldSpecified
        End Get
        Set
            Me.isRecurrenceFieldSpecified = value
            Me.RaisePropertyChanged("IsRecurrenceSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property IsReminderSet() As System.Nullable(Of Boolean)
        Get
            Return Me.isReminderSetField
        End Get
        Set
            Me.isReminderSetField = value
            Me.RaisePropertyChanged("IsReminderSet")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsReminderSetSpecified() As Boolean
        Get
            Return Me.isReminderSetFieldSpecified
        End Get
        Set
            Me.isReminderSetFieldSpecified = value
            Me.RaisePropertyChanged("IsReminderSetSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are kept apart in the same way as CreatedBy and
    ''' CreatedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
    ''' As with CreatedDate, a value here is written only when LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' Strings are stored as given, with no trimming or length check, and an empty string is
    ''' written as an empty element rather than nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property Location() As String
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
            Me.RaisePropertyChanged("Location")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner and OwnerId are independent. Setting Owner leaves OwnerId untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    ''' <summary>
    ''' OwnerId is a String, so it is written on every serialization: as text when set, or as a nil
    ''' element when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property RecurrenceActivityId() As String
        Get
            Return Me.recurrenceActivityIdField
        End Get
        Set
            Me.recurrenceActivityIdField = value
            Me.RaisePropertyChanged("RecurrenceActivityId")
        End Set
    End Property
    
    ''' <summary>
    ''' No range check is made on RecurrenceDayOfMonth, so any Integer is accepted and sent once
    ''' RecurrenceDayOfMonthSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property RecurrenceDayOfMonth() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceDayOfMonthField
        End Get
        Set
            Me.recurrenceDayOfMonthField = value
            Me.RaisePropertyChanged("RecurrenceDayOfMonth")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceDayOfMonthSpecified() As Boolean
        Get
            Return Me.recurrenceDayOfMonthFieldSpecified
        End Get
        Set
            Me.recurrenceDayOfMonthFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceDayOfMonthSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The mask is sent only with RecurrenceDayOfWeekMaskSpecified set. A mask of 0 with the flag
    ''' True is written as 0, not omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property RecurrenceDayOfWeekMask() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceDayOfWeekMaskField
        End Get
        Set
            Me.recurrenceDayOfWeekMaskField = value
            Me.RaisePropertyChanged("RecurrenceDayOfWeekMask")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceDayOfWeekMaskSpecified() As Boolean
        Get
            Return Me.recurrenceDayOfWeekMaskFieldSpecified
        End Get
        Set
            Me.recurrenceDayOfWeekMaskFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceDayOfWeekMaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Like ActivityDate, this uses DataType:="date", so only the day part travels.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=36)>  _
    Public Property RecurrenceEndDateOnly() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceEndDateOnlyField
        End Get
        Set
            Me.recurrenceEndDateOnlyField = value
            Me.RaisePropertyChanged("RecurrenceEndDateOnly")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceEndDateOnlySpecified() As Boolean
        Get
            Return Me.recurrenceEndDateOnlyFieldSpecified
        End Get
        Set
            Me.recurrenceEndDateOnlyFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceEndDateOnlySpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property RecurrenceInstance() As String
        Get
            Return Me.recurrenceInstanceField
        End Get
        Set
            Me.recurrenceInstanceField = value
            Me.RaisePropertyChanged("RecurrenceInstance")
        End Set
    End Property
    
    ''' <summary>
    ''' RecurrenceInterval is not checked against RecurrenceType. Any pairing of the two is stored
    ''' and written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property RecurrenceInterval() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceIntervalField
        End Get
        Set
            Me.recurrenceIntervalField = value
            Me.RaisePropertyChanged("RecurrenceInterval")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceIntervalSpecified() As Boolean
        Get
            Return Me.recurrenceIntervalFieldSpecified
        End Get
        Set
            Me.recurrenceIntervalFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceIntervalSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property RecurrenceMonthOfYear() As String
        Get
            Return Me.recurrenceMonthOfYearField
        End Get
        Set
            Me.recurrenceMonthOfYearField = value
            Me.RaisePropertyChanged("RecurrenceMonthOfYear")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike RecurrenceEndDateOnly, this start value has no DataType, so it is written with its
    ''' time of day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property RecurrenceStartDateTime() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceStartDateTimeField
        End Get
        Set
            Me.recurrenceStartDateTimeField = value
            Me.RaisePropertyChanged("RecurrenceStartDateTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceStartDateTimeSpecified() As Boolean
        Get
            Return Me.recurrenceStartDateTimeFieldSpecified
        End Get
        Set
            Me.recurrenceStartDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceStartDateTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The time-zone key is a free String. This class does not check it against any list of zones.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property RecurrenceTimeZoneSidKey() As String
        Get
            Return Me.recurrenceTimeZoneSidKeyField
        End Get
        Set
            Me.recurrenceTimeZoneSidKeyField = value
            Me.RaisePropertyChanged("RecurrenceTimeZoneSidKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property RecurrenceType() As String
        Get
            Return Me.recurrenceTypeField
        End Get
        Set
            Me.recurrenceTypeField = value
            Me.RaisePropertyChanged("RecurrenceType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property RecurringEvents() As QueryResult
        Get
            Return Me.recurringEventsField
        End Get
        Set
            Me.recurringEventsField = value
            Me.RaisePropertyChanged("RecurringEvents")
        End Set
    End Property
    
    ''' <summary>
    ''' ReminderDateTime is not tied to IsReminderSet. A reminder time is written whenever its own
    ''' flag is True, even if IsReminderSet is False or unspecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property ReminderDateTime() As System.Nullable(Of Date)
        Get
            Return Me.reminderDateTimeField
        End Get
        Set
            Me.reminderDateTimeField = value
            Me.RaisePropertyChanged("ReminderDateTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReminderDateTimeSpecified() As Boolean
        Get
            Return Me.reminderDateTimeFieldSpecified
        End Get
        Set
            Me.reminderDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("ReminderDateTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property ShowAs() As String
        Get
            Return Me.showAsField
        End Get
        Set
            Me.showAsField = value
            Me.RaisePropertyChanged("ShowAs")
        End Set
    End Property
    
    ''' <summary>
    ''' StartDateTime needs StartDateTimeSpecified to be True before it is written. Setting only the
    ''' value sends nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property StartDateTime() As System.Nullable(Of Date)
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
            Me.RaisePropertyChanged("StartDateTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateTimeSpecified() As Boolean
        Get
            Return Me.startDateTimeFieldSpecified
        End Get
        Set
            Me.startDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("StartDateTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
            Me.RaisePropertyChanged("Subject")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is stored and written like any other date here. Nothing in this class sets or
    ''' refreshes it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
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
    ''' At Order 49, this collection is written after SystemModstamp and before the What and Who
    ''' pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property UndecidedEventRelations() As QueryResult
        Get
            Return Me.undecidedEventRelationsField
        End Get
        Set
            Me.undecidedEventRelationsField = value
            Me.RaisePropertyChanged("UndecidedEventRelations")
        End Set
    End Property
    
    ''' <summary>
    ''' What and WhatId form another independent pair: assigning one never updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property What() As Name
        Get
            Return Me.whatField
        End Get
        Set
            Me.whatField = value
            Me.RaisePropertyChanged("What")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property WhatId() As String
        Get
            Return Me.whatIdField
        End Get
        Set
            Me.whatIdField = value
            Me.RaisePropertyChanged("WhatId")
        End Set
    End Property
    
    ''' <summary>
    ''' Who is typed Name like What and Owner, and is kept apart from WhoId in the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property Who() As Name
        Get
            Return Me.whoField
        End Get
        Set
            Me.whoField = value
            Me.RaisePropertyChanged("Who")
        End Set
    End Property
    
    ''' <summary>
    ''' With Order 53, WhoId is the last element written for an Event.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property WhoId() As String
        Get
            Return Me.whoIdField
        End Get
        Set
            Me.whoIdField = value
            ' As in every setter here, the notification names the property exactly. Renaming the
            ' property without changing this string would notify listeners under the old name.
            Me.RaisePropertyChanged("WhoId")
        End Set
    End Property
End Class
