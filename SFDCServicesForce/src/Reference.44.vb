' Defines two XML-serializable record classes for one SOAP schema namespace, each deriving from
' sObject and exposing one public property per XML element. Every setter stores the new value in
' its private backing field, then calls the inherited RaisePropertyChanged with the property's
' name as a string literal. Value-typed elements are declared Nullable and paired with an
' XmlIgnore Boolean named after them plus "Specified", which XmlSerializer checks to decide
' whether the element is written at all. Setting a value never touches its flag, so callers must
' set both for the element to appear. The Order indices fix the sequence in which elements are
' written and expected.
Option Strict On
Option Explicit On



''' <summary>
''' The XmlType namespace qualifies every element of this type with the urn namespace. Serializable
''' allows runtime serialization of the whole object graph. DebuggerStepThrough makes the debugger
''' skip over these accessors when stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpenActivity
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' Backing fields hold whatever the setters or the serializer assign; nothing here validates or
    ''' cross-checks them. Reference objects such as this Account sit beside their Id strings, and
    ''' the two are never kept in step.
    ''' </summary>
    Private accountField As Account
    
    Private accountIdField As String
    
    ''' <summary>
    ''' ActivityDate pairs with the flag on the next field. The Nullable gives three states (Nothing
    ''' or a value), while the flag separately decides whether the element exists in the XML.
    ''' </summary>
    Private activityDateField As System.Nullable(Of Date)
    
    Private activityDateFieldSpecified As Boolean
    
    Private activityTypeField As String
    
    Private callDispositionField As String
    
    ''' <summary>
    ''' This is a raw integer count with no unit conversion or range check. Negative or zero values
    ''' are stored as given.
    ''' </summary>
    Private callDurationInSecondsField As System.Nullable(Of Integer)
    
    Private callDurationInSecondsFieldSpecified As Boolean
    
    Private callObjectField As String
    
    Private callTypeField As String
    
    ''' <summary>
    ''' CreatedBy and LastModifiedBy are typed as User, whereas Owner, What and Who below use Name,
    ''' so their nested XML shapes differ.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private durationInMinutesField As System.Nullable(Of Integer)
    
    Private durationInMinutesFieldSpecified As Boolean
    
    ''' <summary>
    ''' There is no check that EndDateTime follows StartDateTime, or that DurationInMinutes agrees
    ''' with the span between them.
    ''' </summary>
    Private endDateTimeField As System.Nullable(Of Date)
    
    Private endDateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Boolean? fields from here on are tri-state: True, False or Nothing. Each has its own
    ''' Specified flag.
    ''' </summary>
    Private isAllDayEventField As System.Nullable(Of Boolean)
    
    Private isAllDayEventFieldSpecified As Boolean
    
    Private isClosedField As System.Nullable(Of Boolean)
    
    Private isClosedFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isReminderSetField As System.Nullable(Of Boolean)
    
    Private isReminderSetFieldSpecified As Boolean
    
    Private isTaskField As System.Nullable(Of Boolean)
    
    Private isTaskFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private locationField As String
    
    ''' <summary>
    ''' Owner, What and Who use the Name type, not User.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private priorityField As String
    
    Private reminderDateTimeField As System.Nullable(Of Date)
    
    Private reminderDateTimeFieldSpecified As Boolean
    
    Private startDateTimeField As System.Nullable(Of Date)
    
    Private startDateTimeFieldSpecified As Boolean
    
    Private statusField As String
    
    Private subjectField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private whatField As Name
    
    Private whatIdField As String
    
    Private whoField As Name
    
    Private whoIdField As String
    
    ''' <summary>
    ''' Order 0 makes this the first element of the type. IsNullable=true means a Nothing value is
    ''' written as an empty element marked xsi:nil rather than being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            ' The field is assigned before the notification, so any handler that reads Account
            ' during the change sees the new value. Reversing these two lines would expose the old
            ' value.
            Me.accountField = value
            ' The string must match the property name exactly. Renaming the property without also
            ' changing this literal would announce a name that no longer exists.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    ''' <summary>
    ''' AccountId is a free string with no format check. Assigning it does not clear or reload the
    ''' Account object above.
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
    ''' DataType "date" makes XmlSerializer write only the calendar part as xs:date. A value
    ''' carrying a time of day loses that time on the wire, unlike CreatedDate and the other Date
    ''' properties, which have no DataType and round-trip as full dateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=2)>  _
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
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer finds it by the name ActivityDate +
    ''' "Specified": when it is False, ActivityDate is omitted even if it holds a value, and on
    ''' reading, the serializer sets it True only when the element was present.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ActivityType() As String
        Get
            Return Me.activityTypeField
        End Get
        Set
            Me.activityTypeField = value
            Me.RaisePropertyChanged("ActivityType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' Worked case for the value and its flag: 90 with CallDurationInSecondsSpecified False writes
    ''' no element. Setting the flag True writes the element with 90. Nothing with the flag True
    ''' writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' This flag must be set explicitly after assigning CallDurationInSeconds, because the setter
    ''' above leaves it unchanged. After deserialization it tells whether the incoming XML carried
    ''' the element.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CallObject() As String
        Get
            Return Me.callObjectField
        End Get
        Set
            Me.callObjectField = value
            Me.RaisePropertyChanged("CallObject")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CallType() As String
        Get
            Return Me.callTypeField
        End Get
        Set
            Me.callTypeField = value
            Me.RaisePropertyChanged("CallType")
        End Set
    End Property
    
    ''' <summary>
    ''' The whole nested User graph is serialized here, alongside the independent CreatedById string
    ''' at Order 9.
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
    ''' Unlike ActivityDate, this property has no DataType, so both date and time are serialized.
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
    ''' When the flag is False, CreatedDate is left out entirely, so a locally set date goes nowhere
    ''' until the flag is also set.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    ''' DurationInMinutes is stored independently of StartDateTime and EndDateTime, with no
    ''' recalculation when either of them changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' The flag is paired with DurationInMinutes by name; renaming either property breaks that
    ''' pairing for XmlSerializer.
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
    ''' EndDateTime at Order 13 is written after DurationInMinutes at Order 12, whatever order the
    ''' properties are declared in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
            Me.endDateTimeFieldSpecified = value
            Me.RaisePropertyChanged("EndDateTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Three values are possible: True, False or Nothing. Nothing is written as nil only when
    ''' IsAllDayEventSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' IsClosed is read and written as-is. Nothing here derives it from Status or any other
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    
    ''' <summary>
    ''' IsDeleted follows the same value-plus-flag rule. Assigning True does not also set
    ''' IsDeletedSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property IsReminderSet() As System.Nullable(Of Boolean)
        Get
            Return Me.isReminderSetField
        End Get
        Set
            Me.isReminderSetField = value
            Me.RaisePropertyChanged("IsReminderSet")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag controls whether IsReminderSet appears. It is unrelated to
    ''' ReminderDateTimeSpecified, so the two can disagree.
    ''' </summary>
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
    ''' IsTask at Order 18 is independent of ActivityType. No setter derives one from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property IsTask() As System.Nullable(Of Boolean)
        Get
            Return Me.isTaskField
        End Get
        Set
            Me.isTaskField = value
            Me.RaisePropertyChanged("IsTask")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsTaskSpecified() As Boolean
        Get
            Return Me.isTaskFieldSpecified
        End Get
        Set
            Me.isTaskFieldSpecified = value
            Me.RaisePropertyChanged("IsTaskSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order restarts at the last-modified group: User object at 19, its Id at 20 and the Date at
    ''' 21.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' The full date and time are serialized, under the control of LastModifiedDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    ''' Location is a plain string. Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' The nested Name object is serialized as a child element. OwnerId below is not derived from
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Priority is an unvalidated string; any text, including an empty string, is stored and
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Priority() As String
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
            Me.RaisePropertyChanged("Priority")
        End Set
    End Property
    
    ''' <summary>
    ''' ReminderDateTime can hold a value while IsReminderSet is False or Nothing. No setter
    ''' enforces consistency between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' StartDateTime is a full dateTime at Order 27. There is no ordering check against EndDateTime
    ''' at Order 13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property StartDateTime() As System.Nullable(Of Date)
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
            Me.RaisePropertyChanged("StartDateTime")
        End Set
    End Property
    
    ''' <summary>
    ''' As with every flag here, the serializer omits StartDateTime when this is False, regardless
    ''' of its value.
    ''' </summary>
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
    ''' Status and Subject are free strings, emitted as nil elements when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' SystemModstamp is a full dateTime and, like the other value types, is gated by its Specified
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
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
    ''' What and WhatId at Orders 31 and 32 are set independently. Changing one leaves the other as
    ''' it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property What() As Name
        Get
            Return Me.whatField
        End Get
        Set
            Me.whatField = value
            Me.RaisePropertyChanged("What")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
    ''' Who and WhoId follow the same object-plus-Id pattern as What and Owner.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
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
    ''' WhoId is the last element, at Order 34. Once any member carries Order, XmlSerializer
    ''' requires it on every element member, so a new property must take a unique index, and that
    ''' index decides where it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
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

''' <summary>
''' This class shares the namespace and attributes of the class above. Its Order values restart at 0
''' because sequencing applies per type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ObjectPermissions
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' These fields mirror the audit group of the class above: User objects, Id strings and Date
    ''' values with Specified flags.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Parent holds the nested PermissionSet object. ParentId is a separate string that the setters
    ''' do not keep in step with it.
    ''' </summary>
    Private parentField As PermissionSet
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Each permission is a Boolean? paired with its own Specified flag. A permission left
    ''' unspecified is absent from the XML, which is distinct from being sent as False.
    ''' </summary>
    Private permissionsCreateField As System.Nullable(Of Boolean)
    
    Private permissionsCreateFieldSpecified As Boolean
    
    Private permissionsDeleteField As System.Nullable(Of Boolean)
    
    Private permissionsDeleteFieldSpecified As Boolean
    
    Private permissionsEditField As System.Nullable(Of Boolean)
    
    Private permissionsEditFieldSpecified As Boolean
    
    Private permissionsModifyAllRecordsField As System.Nullable(Of Boolean)
    
    Private permissionsModifyAllRecordsFieldSpecified As Boolean
    
    Private permissionsReadField As System.Nullable(Of Boolean)
    
    Private permissionsReadFieldSpecified As Boolean
    
    Private permissionsViewAllRecordsField As System.Nullable(Of Boolean)
    
    Private permissionsViewAllRecordsFieldSpecified As Boolean
    
    ''' <summary>
    ''' SobjectType is a plain string at Order 14 with no validation of its content.
    ''' </summary>
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' CreatedBy is the first element of this type, at Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Store-then-notify, as in every setter here, so handlers observe the new value.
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
    
    ''' <summary>
    ''' The full date and time are written only when CreatedDateSpecified is True.
    ''' </summary>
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
    ''' LastModifiedBy, its Id and its Date take Orders 3 to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' Assigning Parent replaces the reference outright. IsNullable=true writes Nothing as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Parent() As PermissionSet
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' ParentId is emitted at Order 7 whether or not Parent is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Worked case: PermissionsCreate = True with PermissionsCreateSpecified False writes nothing.
    ''' Setting the flag True writes the element as true. Nothing with the flag True writes it as
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property PermissionsCreate() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsCreateField
        End Get
        Set
            Me.permissionsCreateField = value
            Me.RaisePropertyChanged("PermissionsCreate")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is matched to PermissionsCreate by name, and the serializer sets it True on reading
    ''' only when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsCreateSpecified() As Boolean
        Get
            Return Me.permissionsCreateFieldSpecified
        End Get
        Set
            Me.permissionsCreateFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsCreateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsDelete is independent of PermissionsEdit and PermissionsRead. No setter here
    ''' enforces any combination of permissions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property PermissionsDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsDeleteField
        End Get
        Set
            Me.permissionsDeleteField = value
            Me.RaisePropertyChanged("PermissionsDelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsDeleteSpecified() As Boolean
        Get
            Return Me.permissionsDeleteFieldSpecified
        End Get
        Set
            Me.permissionsDeleteFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsDeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsEdit is stored as given. Setting it does not alter PermissionsRead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property PermissionsEdit() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditField
        End Get
        Set
            Me.permissionsEditField = value
            Me.RaisePropertyChanged("PermissionsEdit")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsEditSpecified() As Boolean
        Get
            Return Me.permissionsEditFieldSpecified
        End Get
        Set
            Me.permissionsEditFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsEditSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsModifyAllRecords can be True while the narrower permissions are False or Nothing.
    ''' The class carries no rule linking them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property PermissionsModifyAllRecords() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsModifyAllRecordsField
        End Get
        Set
            Me.permissionsModifyAllRecordsField = value
            Me.RaisePropertyChanged("PermissionsModifyAllRecords")
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set True, a ModifyAllRecords value never reaches the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsModifyAllRecordsSpecified() As Boolean
        Get
            Return Me.permissionsModifyAllRecordsFieldSpecified
        End Get
        Set
            Me.permissionsModifyAllRecordsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsModifyAllRecordsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsRead is at Order 12 and has the same tri-state semantics as the other
    ''' permissions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property PermissionsRead() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsReadField
        End Get
        Set
            Me.permissionsReadField = value
            Me.RaisePropertyChanged("PermissionsRead")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsReadSpecified() As Boolean
        Get
            Return Me.permissionsReadFieldSpecified
        End Get
        Set
            Me.permissionsReadFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsReadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' PermissionsViewAllRecords is likewise independent of PermissionsRead in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property PermissionsViewAllRecords() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsViewAllRecordsField
        End Get
        Set
            Me.permissionsViewAllRecordsField = value
            Me.RaisePropertyChanged("PermissionsViewAllRecords")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag pairs with PermissionsViewAllRecords by name; renaming either breaks that pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PermissionsViewAllRecordsSpecified() As Boolean
        Get
            Return Me.permissionsViewAllRecordsFieldSpecified
        End Get
        Set
            Me.permissionsViewAllRecordsFieldSpecified = value
            Me.RaisePropertyChanged("PermissionsViewAllRecordsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is accepted, including Nothing, which is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
            Me.RaisePropertyChanged("SobjectType")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is the final element, at Order 15. A new member must take a unique Order
    ''' index, and that index decides where it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    ''' Only when this flag is True is SystemModstamp written or reported as received.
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
