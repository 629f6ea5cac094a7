Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace sForce
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class ActivityHistory
        Inherits sObject
        
        ''' <summary>
        ''' Holds the nested Account object when the response carries one. AccountId keeps the key
        ''' string in a separate field, and nothing in this class keeps the object and the key
        ''' consistent with each other.
        ''' </summary>
        Private accountField As Account
        
        Private accountIdField As String
        
        ''' <summary>
        ''' Nullable, so an absent or nil element leaves Nothing rather than the default Date. The
        ''' value reaches outgoing XML only while activityDateFieldSpecified is True.
        ''' </summary>
        Private activityDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts False. XmlSerializer sets it True when it reads an ActivityDate element, and
        ''' while it is False the element is left out of written XML whatever the value holds.
        ''' </summary>
        Private activityDateFieldSpecified As Boolean
        
        Private activityTypeField As String
        
        Private callDispositionField As String
        
        ''' <summary>
        ''' Nothing and 0 are distinct here. With the flag True, 0 is written as the text 0, while
        ''' Nothing is written as a nil element.
        ''' </summary>
        Private callDurationInSecondsField As System.Nullable(Of Integer)
        
        Private callDurationInSecondsFieldSpecified As Boolean
        
        Private callObjectField As String
        
        Private callTypeField As String
        
        ''' <summary>
        ''' CreatedBy and CreatedById are separate fields, one an object and one its key string.
        ''' Either can be filled without the other.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private durationInMinutesField As System.Nullable(Of Integer)
        
        Private durationInMinutesFieldSpecified As Boolean
        
        Private endDateTimeField As System.Nullable(Of Date)
        
        Private endDateTimeFieldSpecified As Boolean
        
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
        ''' Typed as Name, unlike CreatedBy and LastModifiedBy, which are typed User. What, Who and
        ''' Owner all share this Name type.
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
        ''' Order:=0 starts this class's element sequence. Once any member carries Order,
        ''' XmlSerializer requires it on every serialized member, so a new property needs its own
        ''' Order value. Changing a number moves that element in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Account() As Account
            Get
                ' Returns the stored reference itself, so changes made through the returned
                ' Account object are seen by this record too.
                Return Me.accountField
            End Get
            Set
                ' The field is assigned before the notification call, so code reached through
                ' RaisePropertyChanged reads the new value. There is no old-versus-new check, so
                ' assigning the same value again still makes the call.
                Me.accountField = value
                Me.RaisePropertyChanged("Account")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AccountId() As String
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
                ' The literal string must match the property name. Renaming the property without
                ' updating this string leaves the call reporting the old name.
                Me.RaisePropertyChanged("AccountId")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes the value as xs:date, so only the calendar day is sent. A value
        ''' holding a time of day loses the time on the wire, unlike CreatedDate, which keeps it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=2)>  _
        Public Property ActivityDate() As System.Nullable(Of Date)
            Get
                Return Me.activityDateField
            End Get
            Set
                ' Setting the value does not touch ActivityDateSpecified. A caller that sets only
                ' this property sends no ActivityDate element.
                Me.activityDateField = value
                Me.RaisePropertyChanged("ActivityDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with ActivityDate only
        ''' because its name is that property's name plus Specified, so renaming either one breaks
        ''' the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActivityDateSpecified() As Boolean
            Get
                Return Me.activityDateFieldSpecified
            End Get
            Set
                Me.activityDateFieldSpecified = value
                ' Flag changes also go through RaisePropertyChanged, so toggling whether the
                ' element is sent is reported just like a value change.
                Me.RaisePropertyChanged("ActivityDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no Specified flag. Nothing is written as an empty element marked
        ''' xsi:nil rather than being left out, and an empty string is written as an empty element
        ''' without the nil mark.
        ''' </summary>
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
        ''' For example, a value of 90 with CallDurationInSecondsSpecified True is written as a
        ''' CallDurationInSeconds element with text 90. With the flag False, no element is written
        ''' at all, and with the flag True and the value Nothing, a nil element is written.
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
        ''' When XML is read, this becomes True whenever the CallDurationInSeconds element is
        ''' present, including a nil one. In that case the value stays Nothing while the flag is
        ''' True.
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
        ''' Plain string passed through unchanged. No length or format check is made here.
        ''' </summary>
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
        ''' Holds a nested User object. Order 8 places it directly before its key string,
        ''' CreatedById, at Order 9.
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
        ''' No DataType is given, so the value is written as xs:dateTime with its time part kept.
        ''' This differs from ActivityDate, which is declared as xs:date.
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
        ''' Must be True for CreatedDate to be sent. Deserializing a record that contained
        ''' CreatedDate sets it True, so sending the same instance back would include the element.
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
        ''' A Nullable Integer is written as plain digits, for example 45 gives the text 45. Values
        ''' beyond Integer range cannot be read into this property.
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
        ''' EndDateTime and StartDateTime are independent. This class does not check that the end
        ''' falls after the start.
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
        ''' Nullable Boolean gives three states: True, False, and Nothing. With
        ''' IsAllDayEventSpecified True, Nothing is written as nil rather than as false.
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
        
        ''' <summary>
        ''' Left False, the flag means IsAllDayEvent is omitted even when the value is False. So an
        ''' explicit False is sent only when the flag is set True.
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
        ''' Same Nullable-plus-flag scheme as the other Boolean members. The value is sent only with
        ''' IsDeletedSpecified True.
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
        
        ''' <summary>
        ''' IsReminderSet and ReminderDateTime are stored separately. Setting one does not change
        ''' the other or its flag.
        ''' </summary>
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
        ''' Order 18 here, and the numbers continue without gaps up to WhoId at 34, giving 35
        ''' serialized elements.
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
        ''' Holds a User object, separate from LastModifiedById at Order 20. The two are not
        ''' synchronized.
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
        ''' Written as xs:dateTime, and only while LastModifiedDateSpecified is True.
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
        ''' Owner is typed Name, so the nested element is read into a Name object rather than a User
        ''' object.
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
        ''' Priority is a free string. Its allowed values are not enforced in this class.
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
        ''' Kept apart from IsReminderSet. Each has its own Specified flag, so sending a reminder
        ''' time needs ReminderDateTimeSpecified set, independent of the reminder flag.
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
        ''' Order 27 keeps the element sequence in alphabetical order of element names, as
        ''' throughout this class. Inserting a member in the middle means shifting every later
        ''' Order.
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
        ''' Without this flag set True, StartDateTime is never written even when it holds a value.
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
        ''' Another xs:dateTime member gated by its own flag, SystemModstampSpecified.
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
        
        ''' <summary>
        ''' Set True by the serializer when SystemModstamp appears in incoming XML.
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
        ''' What holds a Name object and WhatId holds the key string. As with the other
        ''' object-and-key pairs, they are stored independently.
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
        ''' Who follows the same object-and-key pattern as What, with WhoId at the next Order.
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
        ''' Order 34 is the last element of this class. A new member named after WhoId in
        ''' alphabetical order would take 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property WhoId() As String
            Get
                Return Me.whoIdField
            End Get
            Set
                Me.whoIdField = value
                ' The final setter follows the same store-then-notify order as every other
                ' property.
                Me.RaisePropertyChanged("WhoId")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class AccountShare
        Inherits sObject
        
        ''' <summary>
        ''' Nested Account object for this row. AccountId at Order 2 carries the key string
        ''' separately.
        ''' </summary>
        Private accountField As Account
        
        ''' <summary>
        ''' AccountAccessLevel, CaseAccessLevel, ContactAccessLevel and OpportunityAccessLevel are
        ''' plain strings. Any text is accepted here, and none is mapped to an enumeration.
        ''' </summary>
        Private accountAccessLevelField As String
        
        Private accountIdField As String
        
        Private caseAccessLevelField As String
        
        Private contactAccessLevelField As String
        
        ''' <summary>
        ''' The only Boolean in this class. Like every Nullable member, it is written only when its
        ''' paired flag is True.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private opportunityAccessLevelField As String
        
        Private rowCauseField As String
        
        Private userOrGroupIdField As String
        
        ''' <summary>
        ''' Order numbering restarts at 0 for this class, because each class's Order values describe
        ''' only its own elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Account() As Account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
                Me.RaisePropertyChanged("Account")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AccountAccessLevel() As String
            Get
                Return Me.accountAccessLevelField
            End Get
            Set
                ' Stores the text unvalidated, so an unexpected access level is carried to the XML
                ' unchanged.
                Me.accountAccessLevelField = value
                Me.RaisePropertyChanged("AccountAccessLevel")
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
        ''' Order 3 keeps the access-level elements in alphabetical sequence with the rest of the
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CaseAccessLevel() As String
            Get
                Return Me.caseAccessLevelField
            End Get
            Set
                Me.caseAccessLevelField = value
                Me.RaisePropertyChanged("CaseAccessLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ContactAccessLevel() As String
            Get
                Return Me.contactAccessLevelField
            End Get
            Set
                Me.contactAccessLevelField = value
                Me.RaisePropertyChanged("ContactAccessLevel")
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
        ''' Must be set True alongside IsDeleted for that element to be sent. It also becomes True
        ''' after reading a record that contains it.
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
        ''' LastModifiedBy and LastModifiedById are stored independently, so filling one leaves the
        ''' other unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' Written as xs:dateTime, with its time kept, only while LastModifiedDateSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd companion flag, matched to LastModifiedDate by its name.
        ''' </summary>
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
        ''' Order 9 places this element after LastModifiedDate at 8, so inserting a member here
        ''' means renumbering every later Order in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property OpportunityAccessLevel() As String
            Get
                Return Me.opportunityAccessLevelField
            End Get
            Set
                Me.opportunityAccessLevelField = value
                Me.RaisePropertyChanged("OpportunityAccessLevel")
            End Set
        End Property
        
        ''' <summary>
        ''' RowCause is a plain string with no restriction applied in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property RowCause() As String
            Get
                Return Me.rowCauseField
            End Get
            Set
                Me.rowCauseField = value
                Me.RaisePropertyChanged("RowCause")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 is the last element here, giving 12 serialized elements numbered 0 through 11.
        ''' The XmlIgnore'd flags take no number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property UserOrGroupId() As String
            Get
                Return Me.userOrGroupIdField
            End Get
            Set
                Me.userOrGroupIdField = value
                ' Store-then-notify, like every other setter in this class.
                Me.RaisePropertyChanged("UserOrGroupId")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class AccountPartner
        Inherits sObject
        
        ''' <summary>
        ''' AccountFrom and AccountTo are two separate Account references, each with its own key
        ''' string. They can point at different records or at the same one.
        ''' </summary>
        Private accountFromField As Account
        
        Private accountFromIdField As String
        
        Private accountToField As Account
        
        Private accountToIdField As String
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable, so an unset IsPrimary is Nothing rather than False. It is written only when
        ''' isPrimaryFieldSpecified is True.
        ''' </summary>
        Private isPrimaryField As System.Nullable(Of Boolean)
        
        Private isPrimaryFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested Opportunity object, held apart from OpportunityId at Order 13.
        ''' </summary>
        Private opportunityField As Opportunity
        
        Private opportunityIdField As String
        
        ''' <summary>
        ''' ReversePartnerId has only a key string and no object counterpart, unlike AccountFrom and
        ''' AccountTo.
        ''' </summary>
        Private reversePartnerIdField As String
        
        Private roleField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 for this class and runs through 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AccountFrom() As Account
            Get
                Return Me.accountFromField
            End Get
            Set
                Me.accountFromField = value
                Me.RaisePropertyChanged("AccountFrom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AccountFromId() As String
            Get
                Return Me.accountFromIdField
            End Get
            Set
                Me.accountFromIdField = value
                Me.RaisePropertyChanged("AccountFromId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 follows AccountFromId, so the From pair is written before the To pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property AccountTo() As Account
            Get
                Return Me.accountToField
            End Get
            Set
                Me.accountToField = value
                Me.RaisePropertyChanged("AccountTo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property AccountToId() As String
            Get
                Return Me.accountToIdField
            End Get
            Set
                Me.accountToIdField = value
                Me.RaisePropertyChanged("AccountToId")
            End Set
        End Property
        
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
        ''' Written as xs:dateTime only while CreatedDateSpecified is True.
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
        ''' For example, IsPrimary True with IsPrimarySpecified True is written as an IsPrimary
        ''' element with text true. With the flag False, the element is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IsPrimary() As System.Nullable(Of Boolean)
            Get
                Return Me.isPrimaryField
            End Get
            Set
                Me.isPrimaryField = value
                Me.RaisePropertyChanged("IsPrimary")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer recognizes this flag by name and sets it True when IsPrimary is read,
        ''' even when the element is nil and the value stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsPrimarySpecified() As Boolean
            Get
                Return Me.isPrimaryFieldSpecified
            End Get
            Set
                Me.isPrimaryFieldSpecified = value
                Me.RaisePropertyChanged("IsPrimarySpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Opportunity() As Opportunity
            Get
                Return Me.opportunityField
            End Get
            Set
                Me.opportunityField = value
                Me.RaisePropertyChanged("Opportunity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property OpportunityId() As String
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
                Me.RaisePropertyChanged("OpportunityId")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string stored as given, with no check that it names an existing record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property ReversePartnerId() As String
            Get
                Return Me.reversePartnerIdField
            End Get
            Set
                Me.reversePartnerIdField = value
                Me.RaisePropertyChanged("ReversePartnerId")
            End Set
        End Property
        
        ''' <summary>
        ''' Role is free text. No list of allowed roles is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Role() As String
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
                Me.RaisePropertyChanged("Role")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16 is the last element of this class, giving 17 serialized elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' Gates SystemModstamp exactly as the other Specified flags gate their values.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.systemModstampFieldSpecified
            End Get
            Set
                Me.systemModstampFieldSpecified = value
                ' Reported under the flag's own name, separately from SystemModstamp value
                ' changes.
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
    End Class
    
End Namespace
