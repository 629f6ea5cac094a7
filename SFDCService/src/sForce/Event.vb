' Maps an event record to and from XML in the urn:sobject.enterprise.soap.sforce.com namespace for
' XmlSerializer, extending the shared sObject base type. Each property is a plain get/set over one
' private backing field, and every setter stores the value first and then calls the inherited
' RaisePropertyChanged with the property's own name. Value-typed data is held as Nullable(Of T)
' and paired with an XmlIgnore'd Specified flag, so the serializer writes that element only while
' its flag is True. Reference-typed data (strings, related records, QueryResult collections) has
' no flag and is written as xsi:nil when Nothing. The class enforces no rules between properties:
' setting a value never touches its flag, its matching Id, or its related-record property, so
' callers must keep those in step.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' The square brackets around Event are required because Event is a Visual Basic keyword.
    ''' XmlTypeAttribute binds the type to the enterprise sobject namespace, so every child element
    ''' is qualified with that URN. DebuggerStepThrough makes the debugger step over all of these
    ''' accessors, so breakpoints placed inside them are skipped during stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class [Event]
        Inherits sObject
        
        ''' <summary>
        ''' Backing fields for the QueryResult-typed properties hold related record sets as they
        ''' arrived in a response. They start as Nothing, and the class never fills them on its own,
        ''' so callers should test for Nothing before reading them.
        ''' </summary>
        Private acceptedEventRelationsField As QueryResult
        
        ''' <summary>
        ''' accountField holds the related record, and accountIdField holds its Id as a separate
        ''' string. The two are serialized as separate elements (Order 1 and 2), and assigning one
        ''' leaves the other unchanged, so they can disagree.
        ''' </summary>
        Private accountField As Account
        
        Private accountIdField As String
        
        ''' <summary>
        ''' A Nullable(Of Date) together with its Boolean Specified twin gives three wire states.
        ''' With the flag False, no element is written. With the flag True and the value Nothing, an
        ''' xsi:nil element is written. With the flag True and a value set, the date itself is
        ''' written.
        ''' </summary>
        Private activityDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The default is False, so a new Event omits ActivityDate from its XML even after a date
        ''' is stored, until this flag is set to True as well.
        ''' </summary>
        Private activityDateFieldSpecified As Boolean
        
        Private activityDateTimeField As System.Nullable(Of Date)
        
        Private activityDateTimeFieldSpecified As Boolean
        
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' createdByField and createdByIdField follow the same split as the account pair: a User
        ''' object and its Id string, each with its own element and no link kept between them.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private declinedEventRelationsField As QueryResult
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Nullable(Of Integer) lets Nothing be told apart from zero. A stored 0 with its flag True
        ''' is written as 0, which is not the same as an absent or nil element.
        ''' </summary>
        Private durationInMinutesField As System.Nullable(Of Integer)
        
        Private durationInMinutesFieldSpecified As Boolean
        
        Private endDateTimeField As System.Nullable(Of Date)
        
        Private endDateTimeFieldSpecified As Boolean
        
        Private eventRelationsField As QueryResult
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private feedsField As QueryResult
        
        ''' <summary>
        ''' String-typed fields such as this one have no Specified twin. Their only wire states are
        ''' Nothing, which becomes an xsi:nil element, and a text value; an empty string is written
        ''' as an empty element, not as nil.
        ''' </summary>
        Private groupEventTypeField As String
        
        ''' <summary>
        ''' Each Nullable(Of Boolean) field, together with its flag, can express omitted, nil, True
        ''' and False. This is the distinction a caller needs when only some fields of a record
        ''' should be sent.
        ''' </summary>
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
        ''' ownerField, whatField and whoField are typed Name rather than User or Account. Each is
        ''' paired with a separate Id string that is serialized independently.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private recurrenceActivityIdField As String
        
        ''' <summary>
        ''' The recurrence integer fields follow the Nullable-plus-flag pattern. Their values are
        ''' passed through unchecked: the class applies no range or mask validation on either set or
        ''' read.
        ''' </summary>
        Private recurrenceDayOfMonthField As System.Nullable(Of Integer)
        
        Private recurrenceDayOfMonthFieldSpecified As Boolean
        
        Private recurrenceDayOfWeekMaskField As System.Nullable(Of Integer)
        
        Private recurrenceDayOfWeekMaskFieldSpecified As Boolean
        
        ''' <summary>
        ''' recurrenceEndDateOnlyField is one of two Date fields whose property maps to xs:date. The
        ''' other is activityDateField. Both lose any time-of-day when written.
        ''' </summary>
        Private recurrenceEndDateOnlyField As System.Nullable(Of Date)
        
        Private recurrenceEndDateOnlyFieldSpecified As Boolean
        
        Private recurrenceInstanceField As String
        
        Private recurrenceIntervalField As System.Nullable(Of Integer)
        
        Private recurrenceIntervalFieldSpecified As Boolean
        
        ''' <summary>
        ''' recurrenceMonthOfYearField is a String and not a Nullable(Of Integer), so it has no
        ''' Specified flag and follows the string rules above.
        ''' </summary>
        Private recurrenceMonthOfYearField As String
        
        Private recurrenceStartDateTimeField As System.Nullable(Of Date)
        
        Private recurrenceStartDateTimeFieldSpecified As Boolean
        
        Private recurrenceTimeZoneSidKeyField As String
        
        Private recurrenceTypeField As String
        
        ''' <summary>
        ''' recurringEventsField is a QueryResult like the relation fields, with no flag, and it is
        ''' nil on the wire whenever it is Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The what and who pairs each hold a Name object and an Id string. The property for each
        ''' pair is emitted just before its Id (Order 50/51 and 52/53).
        ''' </summary>
        Private whatField As Name
        
        Private whatIdField As String
        
        Private whoField As Name
        
        Private whoIdField As String
        
        ''' <summary>
        ''' Order values run from 0 here to 53 at WhoId and follow the alphabetical order of the
        ''' property names, which fixes the element sequence in the output. A new element placed
        ''' between two others means shifting every later Order value up by one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AcceptedEventRelations() As QueryResult
            Get
                Return Me.acceptedEventRelationsField
            End Get
            Set
                Me.acceptedEventRelationsField = value
                ' The notification is raised after the field is assigned, so a handler that reads
                ' AcceptedEventRelations already sees the new value. No comparison against the old
                ' value is made, so assigning the same value still notifies.
                Me.RaisePropertyChanged("AcceptedEventRelations")
            End Set
        End Property
        
        ''' <summary>
        ''' Account has no Specified flag because it is a reference type. IsNullable:=true makes a
        ''' Nothing value appear as an xsi:nil element rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Account() As Account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
                Me.RaisePropertyChanged("Account")
            End Set
        End Property
        
        ''' <summary>
        ''' AccountId is written as its own element right after Account. Nothing here derives one
        ''' from the other, so a caller that changes the account has to set both.
        ''' </summary>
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
        ''' DataType:="date" maps this property to xs:date, so only the calendar date is written and
        ''' any time-of-day in the stored value is dropped. On read, the time comes back as
        ''' midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=3)>  _
        Public Property ActivityDate() As System.Nullable(Of Date)
            Get
                Return Me.activityDateField
            End Get
            Set
                ' Only the value is stored here. ActivityDateSpecified is left untouched, so a
                ' caller that wants this date sent must also set that flag to True.
                Me.activityDateField = value
                Me.RaisePropertyChanged("ActivityDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer picks this property up by its name suffix, Specified, and uses it to
        ''' decide whether ActivityDate is written. On read, it sets the flag to True when the
        ''' element is present. XmlIgnore keeps the flag itself out of the Xml.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActivityDateSpecified() As Boolean
            Get
                Return Me.activityDateFieldSpecified
            End Get
            Set
                Me.activityDateFieldSpecified = value
                ' Changing the flag raises its own notification, under the ...Specified name,
                ' separate from the one for the value property.
                Me.RaisePropertyChanged("ActivityDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ActivityDateTime has no DataType, so it is written as a full date and time. This differs
        ''' from ActivityDate, which keeps only the date part.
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
        ''' ActivityDateTimeSpecified gates ActivityDateTime in the same way. Both default to False
        ''' and Nothing, so a fresh instance emits neither.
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
        ''' The QueryResult properties from Order 5 to 7 carry related collections. Setting one to
        ''' Nothing still produces an element, marked xsi:nil.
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
                ' The string passed to RaisePropertyChanged must match the property name exactly.
                ' Renaming the property without updating the literal would send notifications
                ' under the old name.
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        ''' <summary>
        ''' CreatedBy is a User object, and CreatedById (Order 9) is its Id string. They are
        ''' independent elements with no consistency check between them.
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
        ''' For CreatedDate, the value and CreatedDateSpecified together decide what is emitted. For
        ''' example, setting only the date, with the flag still False, writes nothing for it.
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
        
        ''' <summary>
        ''' When a response that includes CreatedDate is deserialized, this flag is set to True, so
        ''' re-serializing the same object writes the date back out.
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
        ''' DeclinedEventRelations, like the other relation properties, is a QueryResult that this
        ''' class only stores and returns.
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
        
        ''' <summary>
        ''' Description is a plain string with no length limit or trimming here. Nothing is written
        ''' as xsi:nil, and an empty string is written as an empty element.
        ''' </summary>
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
        ''' DurationInMinutes is a Nullable(Of Integer) that is not range-checked. For example,
        ''' setting 30 with DurationInMinutesSpecified True writes 30, while leaving the flag False
        ''' omits the element even though 30 is stored.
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
        
        ''' <summary>
        ''' DurationInMinutesSpecified is the gate for the element above. It is the same flag that
        ''' the serializer turns to True on read.
        ''' </summary>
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
        ''' EndDateTime is a full dateTime. The class does not relate it to StartDateTime or
        ''' DurationInMinutes, so those three values can be stored in any combination.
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
        
        ''' <summary>
        ''' EndDateTimeSpecified works independently of StartDateTimeSpecified, so one bound can be
        ''' sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndDateTimeSpecified() As Boolean
            Get
                Return Me.endDateTimeFieldSpecified
            End Get
            Set
                Me.endDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("EndDateTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' EventRelations sits between DurationInMinutes/EndDateTime and the feed properties in the
        ''' Order sequence, at 15.
        ''' </summary>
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
        
        ''' <summary>
        ''' FeedSubscriptionsForEntity and Feeds (Order 16 and 17) are QueryResult collections with
        ''' no flag. They follow the nil-when-Nothing rule.
        ''' </summary>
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
        
        ''' <summary>
        ''' GroupEventType is a string and is not validated against any list of values.
        ''' </summary>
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
        ''' IsAllDayEvent is a Nullable(Of Boolean). For example, with IsAllDayEventSpecified True,
        ''' a value of False writes false, Nothing writes xsi:nil, and True writes true. With the
        ''' flag False, nothing is written.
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
        
        ''' <summary>
        ''' Only this flag, not the Boolean's value, decides whether IsAllDayEvent is written. A
        ''' stored False stays off the wire until the flag is True.
        ''' </summary>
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
        ''' IsArchived is gated by IsArchivedSpecified. Its notification name is IsArchived,
        ''' distinct from IsArchivedSpecified.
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
        
        ''' <summary>
        ''' IsChild follows the same Boolean-plus-flag pattern as its neighbours, at Order 21.
        ''' </summary>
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
        ''' IsDeleted is a plain stored flag here. Setting it does nothing beyond storing the value
        ''' and raising a notification, and it does not clear or change any other property.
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
        
        ''' <summary>
        ''' IsDeletedSpecified defaults to False. A deserialized record that carried IsDeleted will
        ''' have it set to True.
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
        ''' IsGroupEvent and GroupEventType are not linked by this class, so either can be set
        ''' without the other.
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
        
        ''' <summary>
        ''' IsPrivate is gated by IsPrivateSpecified, at Order 24.
        ''' </summary>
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
        ''' IsRecurrence is not tied to the Recurrence... properties here. Setting it True neither
        ''' requires nor fills them.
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
        
        ''' <summary>
        ''' IsReminderSet and ReminderDateTime are independent. Each has its own Specified flag, and
        ''' neither setter touches the other.
        ''' </summary>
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
        ''' LastModifiedBy is a User object, and LastModifiedById (Order 28) is its Id string. They
        ''' are kept separately, like the CreatedBy pair.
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
        ''' LastModifiedDate is written only when LastModifiedDateSpecified is True. It is a full
        ''' dateTime, not an xs:date.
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
        ''' Location is a free-text string with the usual rules for strings: nil when Nothing and no
        ''' Specified flag.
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
        ''' Owner is typed Name. OwnerId follows at Order 32 and is not derived from it.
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
        
        ''' <summary>
        ''' RecurrenceActivityId is an Id string that is stored as given. No recurrence logic runs
        ''' in this class.
        ''' </summary>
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
        ''' RecurrenceDayOfMonth is a Nullable(Of Integer) with no range check, so any Integer,
        ''' including 0 or negatives, is stored and sent once its flag is True.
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
        ''' RecurrenceDayOfWeekMask is stored and sent as a raw Integer. The class neither builds
        ''' nor checks its value.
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
        ''' This is the second xs:date property, after ActivityDate. Any time-of-day set here is
        ''' dropped on write.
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
        
        ''' <summary>
        ''' RecurrenceEndDateOnlySpecified must be set to True alongside the date, or the date is
        ''' omitted.
        ''' </summary>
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
        
        ''' <summary>
        ''' RecurrenceInstance is a string, so unlike the integer recurrence fields it has no
        ''' Specified flag.
        ''' </summary>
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
        ''' RecurrenceInterval is a Nullable(Of Integer) gated by RecurrenceIntervalSpecified. A
        ''' stored 1 with the flag False is not written.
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
        
        ''' <summary>
        ''' RecurrenceMonthOfYear is a string even though the other recurrence day and interval
        ''' values are integers, so it is nil when Nothing rather than omitted.
        ''' </summary>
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
        ''' RecurrenceStartDateTime is a full dateTime with its own flag, independent of
        ''' StartDateTime.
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
        ''' RecurrenceTimeZoneSidKey is stored as a string. No time-zone conversion is applied to
        ''' any Date property in this class.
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
        
        ''' <summary>
        ''' RecurrenceType is a string with no validation, at Order 42.
        ''' </summary>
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
        
        ''' <summary>
        ''' RecurringEvents is a QueryResult at Order 43, with the same nil-when-Nothing rule as the
        ''' other collections.
        ''' </summary>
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
        ''' ReminderDateTime is sent only while ReminderDateTimeSpecified is True, whatever
        ''' IsReminderSet holds.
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
        
        ''' <summary>
        ''' ShowAs is a string stored without checking against any set of values.
        ''' </summary>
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
        ''' StartDateTime is gated by StartDateTimeSpecified. The class does not compare it to
        ''' EndDateTime.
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
        
        ''' <summary>
        ''' Subject is a string, written as nil when Nothing and as an empty element when "".
        ''' </summary>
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
        ''' SystemModstamp is a Nullable(Of Date) with its own flag, at Order 48.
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
        
        ''' <summary>
        ''' SystemModstampSpecified is set to True on read when the element is present, so
        ''' round-tripping a deserialized record sends the stamp back unless the flag is cleared.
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
        
        ''' <summary>
        ''' UndecidedEventRelations is the last QueryResult property, at Order 49.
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
        ''' What is typed Name and is emitted at Order 50, just before WhatId.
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
        
        ''' <summary>
        ''' WhatId is an independent string. Assigning What does not update it.
        ''' </summary>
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
        ''' Who is typed Name, at Order 52. It is independent of WhoId in the same way that What is
        ''' independent of WhatId.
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
        ''' WhoId carries Order 53, the highest in the class, so its element is written last among
        ''' this type's own elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property WhoId() As String
            Get
                Return Me.whoIdField
            End Get
            Set
                Me.whoIdField = value
                ' This is the last setter. Like every other setter, it raises the notification
                ' only after storing the value, with the property name passed as a literal.
                Me.RaisePropertyChanged("WhoId")
            End Set
        End Property
        
    End Class
    
End Namespace
