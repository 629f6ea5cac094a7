' Defines two XML-serializable record classes, Task and StaticResource, that extend sObject and
' map each public property to an element in the urn:sobject.enterprise.soap.sforce.com namespace.
' Every property is a plain backing field whose setter stores the value and then calls
' RaisePropertyChanged with the property's own name, so one set of members drives both change
' notification and the XML shape. Each Nullable value-type property is paired with a Specified
' flag that is ignored in the XML; XmlSerializer reads that flag to decide whether the element is
' written at all. Reference-type properties have no such flag and are always written, either as a
' value or as an xsi:nil element. Element sequence follows the Order values, which count up from 0
' separately in each class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Xml


<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Task
    Inherits sObject
    
    ''' <summary>
    ''' Task serializes 47 elements (Order 0 through 46) and keeps 16 Specified flags. A related
    ''' object and its String Id live in separate fields: Account/AccountId, CreatedBy/CreatedById,
    ''' LastModifiedBy/LastModifiedById, Owner/OwnerId, What/WhatId and Who/WhoId. No code in the
    ''' class keeps a pair in step, so setting one side leaves the other as it was.
    ''' </summary>
    Private accountField As Account
    
    Private accountIdField As String
    
    ''' <summary>
    ''' A stored date is only half of what controls output. While activityDateFieldSpecified is
    ''' False, the ActivityDate element is left out even when this field holds a value.
    ''' </summary>
    Private activityDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' This Boolean starts False, so a newly constructed Task writes no ActivityDate element until
    ''' a caller sets ActivityDateSpecified.
    ''' </summary>
    Private activityDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The QueryResult-typed fields hold nested child results. No code in this class fills them, so
    ''' they stay Nothing unless a caller or deserialization assigns them.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private callDispositionField As String
    
    ''' <summary>
    ''' Holds a whole number of seconds with no range check; negative values are stored as given.
    ''' </summary>
    Private callDurationInSecondsField As System.Nullable(Of Integer)
    
    Private callDurationInSecondsFieldSpecified As Boolean
    
    Private callObjectField As String
    
    Private callTypeField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private isArchivedField As System.Nullable(Of Boolean)
    
    Private isArchivedFieldSpecified As Boolean
    
    Private isClosedField As System.Nullable(Of Boolean)
    
    Private isClosedFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isRecurrenceField As System.Nullable(Of Boolean)
    
    Private isRecurrenceFieldSpecified As Boolean
    
    Private isReminderSetField As System.Nullable(Of Boolean)
    
    Private isReminderSetFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Owner is typed Name, as What and Who are, while OwnerId is a separate String field.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private priorityField As String
    
    Private recurrenceActivityIdField As String
    
    Private recurrenceDayOfMonthField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfMonthFieldSpecified As Boolean
    
    ''' <summary>
    ''' The integer is stored and sent exactly as assigned; this class neither interprets nor
    ''' validates it.
    ''' </summary>
    Private recurrenceDayOfWeekMaskField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfWeekMaskFieldSpecified As Boolean
    
    ''' <summary>
    ''' The EndDateOnly and StartDateOnly fields are independent; nothing here checks that the start
    ''' falls on or before the end.
    ''' </summary>
    Private recurrenceEndDateOnlyField As System.Nullable(Of Date)
    
    Private recurrenceEndDateOnlyFieldSpecified As Boolean
    
    Private recurrenceInstanceField As String
    
    Private recurrenceIntervalField As System.Nullable(Of Integer)
    
    Private recurrenceIntervalFieldSpecified As Boolean
    
    Private recurrenceMonthOfYearField As String
    
    Private recurrenceRegeneratedTypeField As String
    
    Private recurrenceStartDateOnlyField As System.Nullable(Of Date)
    
    Private recurrenceStartDateOnlyFieldSpecified As Boolean
    
    Private recurrenceTimeZoneSidKeyField As String
    
    Private recurrenceTypeField As String
    
    Private recurringTasksField As QueryResult
    
    ''' <summary>
    ''' Unlike the DateOnly fields, this is written as a full date-time; IsReminderSet is kept in
    ''' its own field and is not tied to it.
    ''' </summary>
    Private reminderDateTimeField As System.Nullable(Of Date)
    
    Private reminderDateTimeFieldSpecified As Boolean
    
    Private statusField As String
    
    Private subjectField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private whatField As Name
    
    Private whatIdField As String
    
    Private whoField As Name
    
    Private whoIdField As String
    
    ''' <summary>
    ''' Order:=0 puts Account first among this class's elements; XmlSerializer writes elements in
    ''' ascending Order, so AccountId (1) and then ActivityDate (2) follow. IsNullable:=true means a
    ''' Nothing Account is still written, as an element marked xsi:nil="true", rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            ' The field is assigned before the notification is raised, so a handler that reads
            ' Account during RaisePropertyChanged already sees the new value. Swapping these two
            ' lines would hand listeners the old value.
            Me.accountField = value
            ' The old value is never compared, so assigning the same object again still raises a
            ' notification.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    ''' <summary>
    ''' AccountId is a String with no Specified partner. Like every reference-type property here, it
    ''' cannot be left out of the XML; it can only be sent as a value or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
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
    ''' DataType:="date" writes only the calendar day in yyyy-MM-dd form. A value with a time of
    ''' 17:30 is written with only its day part, and reading it back yields midnight of that day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=2)>  _
    Public Property ActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.activityDateField
        End Get
        Set
            ' Setting ActivityDate does not touch ActivityDateSpecified. If a date is assigned
            ' while that flag is False, no element is produced, so callers must set both.
            Me.activityDateField = value
            Me.RaisePropertyChanged("ActivityDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML, and XmlSerializer finds it by the name pattern
    ''' ActivityDate plus Specified. That gives three outcomes: False writes nothing, True with a
    ''' date writes the date, and True with Nothing writes an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivityDateSpecified() As Boolean
        Get
            Return Me.activityDateFieldSpecified
        End Get
        Set
            ' While reading XML, XmlSerializer sets this to True when it meets an ActivityDate
            ' element, so the flag then shows whether the element was present. Because that goes
            ' through this setter, deserialization itself raises ActivityDateSpecified
            ' notifications.
            Me.activityDateFieldSpecified = value
            Me.RaisePropertyChanged("ActivityDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This is written as a nested QueryResult element or as nil. Attachments, CombinedAttachments,
    ''' FeedSubscriptionsForEntity, Feeds and RecurringTasks behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CallDisposition() As String
        Get
            Return Me.callDispositionField
        End Get
        Set
            Me.callDispositionField = value
            Me.RaisePropertyChanged("CallDisposition")
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is given, so the value goes out as a plain XML integer; for example, 90 is
    ''' written as 90. It appears only while CallDurationInSecondsSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CallDurationInSeconds() As System.Nullable(Of Integer)
        Get
            Return Me.callDurationInSecondsField
        End Get
        Set
            Me.callDurationInSecondsField = value
            Me.RaisePropertyChanged("CallDurationInSeconds")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the presence switch for CallDurationInSeconds. Setting it True while the duration is
    ''' Nothing sends a nil element, not a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CallDurationInSecondsSpecified() As Boolean
        Get
            Return Me.callDurationInSecondsFieldSpecified
        End Get
        Set
            Me.callDurationInSecondsFieldSpecified = value
            Me.RaisePropertyChanged("CallDurationInSecondsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' CallObject and CallType at Order 8 are free strings; nothing in this class limits what they
    ''' contain.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CallObject() As String
        Get
            Return Me.callObjectField
        End Get
        Set
            Me.callObjectField = value
            Me.RaisePropertyChanged("CallObject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CallType() As String
        Get
            Return Me.callTypeField
        End Get
        Set
            Me.callTypeField = value
            Me.RaisePropertyChanged("CallType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' CreatedBy is written as a nested User element at Order 10, apart from the CreatedById string
    ''' at Order 11. Assigning one does not fill in the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    ''' With no DataType, CreatedDate is written with both day and time, unlike ActivityDate at
    ''' Order 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' CreatedDate is sent only when this is True; a value read from XML sets it True through
    ''' deserialization.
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
    ''' Description is a String, so a Nothing value still appears in the XML as a nil element at
    ''' Order 13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    ''' As a Nullable(Of Boolean) with IsArchivedSpecified, this can be omitted, sent as true or
    ''' false, or sent as nil. IsClosed, IsDeleted, IsRecurrence and IsReminderSet follow the same
    ''' three-way pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property IsArchived() As System.Nullable(Of Boolean)
        Get
            Return Me.isArchivedField
        End Get
        Set
            Me.isArchivedField = value
            Me.RaisePropertyChanged("IsArchived")
        End Set
    End Property
    
    ''' <summary>
    ''' If this is left False, assigning IsArchived has no effect on the XML output.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            Return Me.isClosedField
        End Get
        Set
            Me.isClosedField = value
            Me.RaisePropertyChanged("IsClosed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set
            Me.isClosedFieldSpecified = value
            Me.RaisePropertyChanged("IsClosedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' LastModifiedBy at Order 21 and LastModifiedById at Order 22 form another independent object
    ''' and Id pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' LastModifiedDate is written as a full date-time and needs LastModifiedDateSpecified set to
    ''' True to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' Owner is written as a nested Name element at Order 24; OwnerId at Order 25 is kept
    ''' separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Priority is stored as given; no list of allowed values is checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property Priority() As String
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
            Me.RaisePropertyChanged("Priority")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
    ''' Any Integer, including 0 or a negative number, is stored and sent once
    ''' RecurrenceDayOfMonthSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
    ''' The integer is passed through unchanged. Only RecurrenceDayOfWeekMaskSpecified decides
    ''' whether it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' Because of DataType:="date", only the day part of RecurrenceEndDateOnly is written, just as
    ''' for ActivityDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=30)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' No check rejects a zero or negative interval; whatever is assigned is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
    ''' RecurrenceMonthOfYear is a String, unlike the Integer day-of-month, so it has no Specified
    ''' flag and is always written, as a value or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property RecurrenceMonthOfYear() As String
        Get
            Return Me.recurrenceMonthOfYearField
        End Get
        Set
            Me.recurrenceMonthOfYearField = value
            Me.RaisePropertyChanged("RecurrenceMonthOfYear")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property RecurrenceRegeneratedType() As String
        Get
            Return Me.recurrenceRegeneratedTypeField
        End Get
        Set
            Me.recurrenceRegeneratedTypeField = value
            Me.RaisePropertyChanged("RecurrenceRegeneratedType")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the day part of RecurrenceStartDateOnly is written. It and RecurrenceEndDateOnly each
    ''' need their own Specified flag set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=35)>  _
    Public Property RecurrenceStartDateOnly() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceStartDateOnlyField
        End Get
        Set
            Me.recurrenceStartDateOnlyField = value
            Me.RaisePropertyChanged("RecurrenceStartDateOnly")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceStartDateOnlySpecified() As Boolean
        Get
            Return Me.recurrenceStartDateOnlyFieldSpecified
        End Get
        Set
            Me.recurrenceStartDateOnlyFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceStartDateOnlySpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The time zone key is a free string at Order 36; nothing here checks it against the
    ''' recurrence dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property RecurrenceTimeZoneSidKey() As String
        Get
            Return Me.recurrenceTimeZoneSidKeyField
        End Get
        Set
            Me.recurrenceTimeZoneSidKeyField = value
            Me.RaisePropertyChanged("RecurrenceTimeZoneSidKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property RecurrenceType() As String
        Get
            Return Me.recurrenceTypeField
        End Get
        Set
            Me.recurrenceTypeField = value
            Me.RaisePropertyChanged("RecurrenceType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property RecurringTasks() As QueryResult
        Get
            Return Me.recurringTasksField
        End Get
        Set
            Me.recurringTasksField = value
            Me.RaisePropertyChanged("RecurringTasks")
        End Set
    End Property
    
    ''' <summary>
    ''' ReminderDateTime keeps its time of day in the XML, unlike the DateOnly properties. It is
    ''' sent only when ReminderDateTimeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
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
    ''' Status and Subject at Orders 40 and 41 are plain strings, always written as values or nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
    ''' SystemModstamp at Order 42 is written as a full date-time when SystemModstampSpecified is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    ''' What is a Name-typed nested element at Order 43, independent of WhatId at Order 44.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property What() As Name
        Get
            Return Me.whatField
        End Get
        Set
            Me.whatField = value
            Me.RaisePropertyChanged("What")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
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
    ''' Who and WhoId (Orders 45 and 46) form the last object and Id pair, with no code linking
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
    ''' Order 46 is the highest in Task, so WhoId is the last element this class writes. Once any
    ''' member carries an Order value, XmlSerializer requires one on every serialized member, so a
    ''' new property here needs its own unused Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property WhoId() As String
        Get
            Return Me.whoIdField
        End Get
        Set
            Me.whoIdField = value
            Me.RaisePropertyChanged("WhoId")
        End Set
    End Property
End Class

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class StaticResource
    Inherits sObject
    
    ''' <summary>
    ''' Holds the raw resource bytes. This class never derives BodyLength from them.
    ''' </summary>
    Private bodyField() As Byte
    
    ''' <summary>
    ''' BodyLength is stored independently. For example, assigning a 1024-byte Body leaves
    ''' BodyLength as Nothing and BodyLengthSpecified as False until a caller sets both.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    Private bodyLengthFieldSpecified As Boolean
    
    Private cacheControlField As String
    
    Private contentTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType:="base64Binary" writes the bytes as Base64 text; for example, the three bytes 1, 2,
    ''' 3 become AQID. An empty array gives an empty element, and Nothing gives an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=0)>  _
    Public Property Body() As Byte()
        Get
            Return Me.bodyField
        End Get
        Set
            ' The setter stores the caller's array reference, not a copy. Later changes made to
            ' that array alter what is serialized without raising any notification.
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    ''' <summary>
    ''' BodyLength is a Nullable(Of Integer) written at Order 1, and only while BodyLengthSpecified
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BodyLength() As System.Nullable(Of Integer)
        Get
            Return Me.bodyLengthField
        End Get
        Set
            Me.bodyLengthField = value
            Me.RaisePropertyChanged("BodyLength")
        End Set
    End Property
    
    ''' <summary>
    ''' BodyLengthSpecified is the serializer's presence switch for BodyLength; it is set True when
    ''' a BodyLength element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyLengthSpecified() As Boolean
        Get
            Return Me.bodyLengthFieldSpecified
        End Get
        Set
            Me.bodyLengthFieldSpecified = value
            Me.RaisePropertyChanged("BodyLengthSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' CacheControl is a free string at Order 2, always written as a value or nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CacheControl() As String
        Get
            Return Me.cacheControlField
        End Get
        Set
            Me.cacheControlField = value
            Me.RaisePropertyChanged("CacheControl")
        End Set
    End Property
    
    ''' <summary>
    ''' ContentType is not compared with Body; any string is accepted and sent as is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' CreatedBy and CreatedById (Orders 4 and 5) are independent object and Id fields, as in Task.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' CreatedDate is written as a full date-time once CreatedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' LastModifiedBy at Order 8 and LastModifiedById at Order 9 are not kept in step by this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' LastModifiedDate is sent only while LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Here Name is a String property at Order 11, unlike Task, where Owner, What and Who hold
    ''' Name-typed objects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' NamespacePrefix is a plain string at Order 12, written as nil when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp at Order 13 is the last element of StaticResource. A new serialized property
    ''' needs its own unused Order value.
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
            ' As with every setter here, the flag is stored before the notification is raised, so
            ' listeners read the new value.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
