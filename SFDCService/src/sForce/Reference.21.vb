' Defines two record classes, OpenActivity and ObjectPermissions, that derive from sObject and are
' mapped by XmlType to the sobject enterprise namespace, so XmlSerializer can read and write them
' as XML elements. Every property wraps one private backing field: the getter returns the field,
' and the setter stores the value and then calls RaisePropertyChanged with the property's own
' name. Each date, number or Boolean is held as a Nullable and paired with a Boolean Specified
' flag. XmlSerializer reads that flag to decide whether the element is written at all, and sets it
' when the element is present on input. No setter ever touches a Specified flag, so a caller that
' assigns such a value must also set its flag to True. Related records appear twice, as a nested
' object and as an Id string, and the class stores the two independently.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class OpenActivity
        Inherits sObject
        
        ''' <summary>
        ''' Holds the nested Account record, which is separate from accountIdField; assigning one
        ''' through its property leaves the other unchanged, so a caller that needs them to agree
        ''' must set both.
        ''' </summary>
        Private accountField As Account
        
        ''' <summary>
        ''' Holds the related account's Id as a plain string; nothing here checks its format, and
        ''' the setter stores any string, including Nothing.
        ''' </summary>
        Private accountIdField As String
        
        ''' <summary>
        ''' Starts as Nothing and is filled either by a caller or by XmlSerializer when the
        ''' ActivityDate element is present on input.
        ''' </summary>
        Private activityDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts False, so a new OpenActivity leaves ActivityDate out of the serialized XML until
        ''' this flag is set True, whatever activityDateField holds.
        ''' </summary>
        Private activityDateFieldSpecified As Boolean
        
        Private activityTypeField As String
        
        Private callDispositionField As String
        
        ''' <summary>
        ''' Uses Nullable(Of Integer) so that a missing or nil element can be told apart from a real
        ''' zero duration.
        ''' </summary>
        Private callDurationInSecondsField As System.Nullable(Of Integer)
        
        Private callDurationInSecondsFieldSpecified As Boolean
        
        Private callObjectField As String
        
        Private callTypeField As String
        
        ''' <summary>
        ''' Holds the nested User record; createdByIdField carries the Id separately, and the class
        ''' does not keep the two in step.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Neither this field nor its setter is tied to startDateTimeField or endDateTimeField, so
        ''' a duration that disagrees with the start and end times is stored as given.
        ''' </summary>
        Private durationInMinutesField As System.Nullable(Of Integer)
        
        Private durationInMinutesFieldSpecified As Boolean
        
        Private endDateTimeField As System.Nullable(Of Date)
        
        Private endDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds one of three states: Nothing, True or False. Together with its Specified flag,
        ''' this decides whether the element is left out, written as nil, or written with a value.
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
        ''' Typed as Name, as are whatField and whoField; each is paired with a separate Id string
        ''' field that its setter never updates.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private priorityField As String
        
        ''' <summary>
        ''' Nothing links this field to isReminderSetField; either can be set without the other.
        ''' </summary>
        Private reminderDateTimeField As System.Nullable(Of Date)
        
        Private reminderDateTimeFieldSpecified As Boolean
        
        Private startDateTimeField As System.Nullable(Of Date)
        
        Private startDateTimeFieldSpecified As Boolean
        
        Private statusField As String
        
        Private subjectField As String
        
        ''' <summary>
        ''' Like the other Nullable fields, this is written only when systemModstampFieldSpecified
        ''' is True.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private whatField As Name
        
        Private whatIdField As String
        
        Private whoField As Name
        
        ''' <summary>
        ''' The last backing field of OpenActivity; WhoId takes Order 34, the highest in the class,
        ''' so its element is written last among this class's elements.
        ''' </summary>
        Private whoIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Account() As Account
            Get
                ' Returns the stored reference itself, so changes made to the returned Account's
                ' properties go through that object's own setters, not this one.
                Return Me.accountField
            End Get
            Set
                ' The value is stored before RaisePropertyChanged is called, so anything that
                ' reads Account during that call already sees the new value; swapping the two
                ' lines would report a change while the old value is still readable.
                Me.accountField = value
                ' There is no equality check before this call, so assigning the same Account again
                ' still calls RaisePropertyChanged. The literal must match the property name and
                ' has to be edited by hand when the property is renamed.
                Me.RaisePropertyChanged("Account")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property AccountId() As String
            Get
                ' Order 1 places AccountId right after Account. Once any serialized member of a
                ' class has an Order, XmlSerializer requires one on every serialized member and
                ' rejects the type otherwise, so a new element needs its own unique Order value.
                Return Me.accountIdField
            End Get
            Set
                ' A string property has no Specified partner: because IsNullable is true, a
                ' Nothing value is still written, as an element marked xsi:nil, and not omitted.
                Me.accountIdField = value
                Me.RaisePropertyChanged("AccountId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=2)>  _
        Public Property ActivityDate() As System.Nullable(Of Date)
            Get
                ' The DataType date on this property makes XmlSerializer read and write it as
                ' xs:date, so only the calendar date is carried in the XML.
                Return Me.activityDateField
            End Get
            Set
                ' Any time-of-day part in value is kept in memory here, but it is lost once the
                ' object is written to XML and read back.
                Me.activityDateField = value
                Me.RaisePropertyChanged("ActivityDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActivityDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with
                ' ActivityDate only through the Specified suffix on the name, so renaming either
                ' property breaks the link.
                Return Me.activityDateFieldSpecified
            End Get
            Set
                ' Setting this to False while ActivityDate holds a date hides the element on
                ' output but does not clear the stored date; setting it back to True makes the
                ' element reappear.
                Me.activityDateFieldSpecified = value
                Me.RaisePropertyChanged("ActivityDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ActivityType() As String
            Get
                ' Returns whatever string was last assigned or read from XML; no case, trimming or
                ' allowed-value rule is applied.
                Return Me.activityTypeField
            End Get
            Set
                Me.activityTypeField = value
                Me.RaisePropertyChanged("ActivityType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CallDisposition() As String
            Get
                Return Me.callDispositionField
            End Get
            Set
                ' The setter stores the value and notifies; it makes no check of CallType or
                ' CallObject, so inconsistent call fields are accepted.
                Me.callDispositionField = value
                Me.RaisePropertyChanged("CallDisposition")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CallDurationInSeconds() As System.Nullable(Of Integer)
            Get
                ' A result of Nothing can mean that the element was absent or that it arrived as
                ' nil; CallDurationInSecondsSpecified separates the two after deserialization.
                Return Me.callDurationInSecondsField
            End Get
            Set
                ' Example: assigning 90 with CallDurationInSecondsSpecified left False writes no
                ' element; with the flag True the element carries 90; with the flag True and the
                ' value Nothing, it is written as a nil element because IsNullable is true.
                Me.callDurationInSecondsField = value
                Me.RaisePropertyChanged("CallDurationInSeconds")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CallDurationInSecondsSpecified() As Boolean
            Get
                Return Me.callDurationInSecondsFieldSpecified
            End Get
            Set
                ' This flag must be set to True by the caller after assigning
                ' CallDurationInSeconds, because that setter never sets it.
                Me.callDurationInSecondsFieldSpecified = value
                Me.RaisePropertyChanged("CallDurationInSecondsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CallObject() As String
            Get
                Return Me.callObjectField
            End Get
            Set
                ' CallObject is written at Order 6, between CallDuration and CallType, whatever
                ' order the properties are assigned in.
                Me.callObjectField = value
                Me.RaisePropertyChanged("CallObject")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property CreatedBy() As User
            Get
                Return Me.createdByField
            End Get
            Set
                ' Replacing CreatedBy leaves CreatedById as it was; code that reads one of the two
                ' and writes the other can produce a record whose two creator values disagree.
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' Holds whatever was last assigned or deserialized; the class makes no check of
                ' this date against LastModifiedDate or SystemModstamp.
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Left False on a new object, so CreatedDate is not written even when it has been
                ' assigned a value.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Stored as given, with no length limit or trimming applied here.
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property DurationInMinutes() As System.Nullable(Of Integer)
            Get
                Return Me.durationInMinutesField
            End Get
            Set
                ' Stored independently of StartDateTime and EndDateTime, which are neither read
                ' nor recalculated here.
                Me.durationInMinutesField = value
                Me.RaisePropertyChanged("DurationInMinutes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DurationInMinutesSpecified() As Boolean
            Get
                Return Me.durationInMinutesFieldSpecified
            End Get
            Set
                ' When this is True and DurationInMinutes is Nothing, the element is written as
                ' nil, not left out.
                Me.durationInMinutesFieldSpecified = value
                Me.RaisePropertyChanged("DurationInMinutesSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property EndDateTime() As System.Nullable(Of Date)
            Get
                Return Me.endDateTimeField
            End Get
            Set
                ' Unlike ActivityDate, this property carries no DataType, so both the date and the
                ' time of day are written.
                Me.endDateTimeField = value
                Me.RaisePropertyChanged("EndDateTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndDateTimeSpecified() As Boolean
            Get
                Return Me.endDateTimeFieldSpecified
            End Get
            Set
                ' Has to be set True together with EndDateTime for an outgoing end time to appear
                ' in the XML.
                Me.endDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("EndDateTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property IsAllDayEvent() As System.Nullable(Of Boolean)
            Get
                Return Me.isAllDayEventField
            End Get
            Set
                ' A Boolean wrapped in Nullable: a stored False that is Specified is written as
                ' false, which differs from the element being omitted.
                Me.isAllDayEventField = value
                Me.RaisePropertyChanged("IsAllDayEvent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsAllDayEventSpecified() As Boolean
            Get
                Return Me.isAllDayEventFieldSpecified
            End Get
            Set
                ' When XmlSerializer reads IsAllDayEvent it sets this to True, so after a round
                ' trip the flag shows whether the element was present.
                Me.isAllDayEventFieldSpecified = value
                Me.RaisePropertyChanged("IsAllDayEventSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property IsClosed() As System.Nullable(Of Boolean)
            Get
                Return Me.isClosedField
            End Get
            Set
                ' Stored with no check against Status or any other field; the class enforces no
                ' relationship between them.
                Me.isClosedField = value
                Me.RaisePropertyChanged("IsClosed")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsClosedSpecified() As Boolean
            Get
                Return Me.isClosedFieldSpecified
            End Get
            Set
                ' When False, IsClosed is left out even when it holds True.
                Me.isClosedFieldSpecified = value
                Me.RaisePropertyChanged("IsClosedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' The same pattern as IsClosed: the value and its Specified flag are stored
                ' separately and must both be set for the element to be written.
                Me.isDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.isDeletedFieldSpecified
            End Get
            Set
                ' Example: IsDeleted set to False with this flag True writes an element containing
                ' false; with this flag False nothing is written, and the default of Nothing only
                ' leads to a nil element once this flag is True.
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property IsReminderSet() As System.Nullable(Of Boolean)
            Get
                Return Me.isReminderSetField
            End Get
            Set
                ' No setter here links IsReminderSet to ReminderDateTime; a reminder flag can be
                ' stored with no reminder time, and the other way round.
                Me.isReminderSetField = value
                Me.RaisePropertyChanged("IsReminderSet")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsReminderSetSpecified() As Boolean
            Get
                Return Me.isReminderSetFieldSpecified
            End Get
            Set
                ' Setting this True while IsReminderSet is still Nothing sends an explicit nil
                ' element, not an omitted one.
                Me.isReminderSetFieldSpecified = value
                Me.RaisePropertyChanged("IsReminderSetSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property IsTask() As System.Nullable(Of Boolean)
            Get
                Return Me.isTaskField
            End Get
            Set
                ' The stored value is not derived from any other field of this class; it is
                ' whatever was last assigned or read.
                Me.isTaskField = value
                Me.RaisePropertyChanged("IsTask")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsTaskSpecified() As Boolean
            Get
                Return Me.isTaskFieldSpecified
            End Get
            Set
                ' Defaults to False, so IsTask is not written unless the caller sets this flag.
                Me.isTaskFieldSpecified = value
                Me.RaisePropertyChanged("IsTaskSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Replaces only the nested User; LastModifiedById keeps its previous string.
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                ' Written at Order 20, immediately after LastModifiedBy, whatever order the caller
                ' assigns them in.
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Holds both date and time; there is no DataType, so the full date-time is
                ' written.
                Me.lastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                ' Needs to be True for LastModifiedDate to reach the XML, just like every other
                ' Specified flag in the class.
                Me.lastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                ' A Nothing location is written as a nil element, because strings have no
                ' Specified flag to leave them out.
                Me.locationField = value
                Me.RaisePropertyChanged("Location")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                ' Owner and OwnerId are stored separately; replacing one leaves the other
                ' unchanged.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                ' The string is stored without any check against Owner.
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property Priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                ' Accepts any string; nothing here limits it to a fixed set of values.
                Me.priorityField = value
                Me.RaisePropertyChanged("Priority")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property ReminderDateTime() As System.Nullable(Of Date)
            Get
                Return Me.reminderDateTimeField
            End Get
            Set
                ' This setter neither reads nor changes IsReminderSet.
                Me.reminderDateTimeField = value
                Me.RaisePropertyChanged("ReminderDateTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReminderDateTimeSpecified() As Boolean
            Get
                Return Me.reminderDateTimeFieldSpecified
            End Get
            Set
                ' Both this flag and ReminderDateTime must be set for a reminder time to be sent.
                Me.reminderDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("ReminderDateTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property StartDateTime() As System.Nullable(Of Date)
            Get
                Return Me.startDateTimeField
            End Get
            Set
                ' Stored as given, with no check that it comes before EndDateTime.
                Me.startDateTimeField = value
                Me.RaisePropertyChanged("StartDateTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartDateTimeSpecified() As Boolean
            Get
                Return Me.startDateTimeFieldSpecified
            End Get
            Set
                ' Setting this to False hides StartDateTime on output but keeps the stored value
                ' for later use.
                Me.startDateTimeFieldSpecified = value
                Me.RaisePropertyChanged("StartDateTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property Status() As String
            Get
                ' Returns the stored string, which may be Nothing if the element was missing or
                ' nil on input.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                ' Stored with no length limit or trimming applied here.
                Me.subjectField = value
                Me.RaisePropertyChanged("Subject")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Assigned like any other date property; the class does not make it read-only.
                Me.systemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.systemModstampFieldSpecified
            End Get
            Set
                ' The last Specified flag in OpenActivity; like the others, it is ignored as an
                ' element and only controls whether SystemModstamp is written.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property What() As Name
            Get
                Return Me.whatField
            End Get
            Set
                ' What and WhatId are separate fields, and this setter changes only What.
                Me.whatField = value
                Me.RaisePropertyChanged("What")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property WhatId() As String
            Get
                Return Me.whatIdField
            End Get
            Set
                ' Written at Order 32, between What and Who.
                Me.whatIdField = value
                Me.RaisePropertyChanged("WhatId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property Who() As Name
            Get
                Return Me.whoField
            End Get
            Set
                ' Replacing Who leaves WhoId unchanged.
                Me.whoField = value
                Me.RaisePropertyChanged("Who")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property WhoId() As String
            Get
                Return Me.whoIdField
            End Get
            Set
                ' The last setter in OpenActivity; like every other setter, it stores the value
                ' first and then calls RaisePropertyChanged with its own property name.
                Me.whoIdField = value
                Me.RaisePropertyChanged("WhoId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ObjectPermissions
        Inherits sObject
        
        ''' <summary>
        ''' Starts ObjectPermissions, which follows the same pattern as OpenActivity: getters and
        ''' setters over backing fields, a RaisePropertyChanged call in each setter, and Specified
        ''' flags on the Nullable values. Its Order sequence starts again at 0, running to 15,
        ''' because Order applies within the class that declares it.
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
        ''' The nested PermissionSet record; parentIdField holds its Id separately, and neither
        ''' setter updates the other field.
        ''' </summary>
        Private parentField As PermissionSet
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Starts a group of six Nullable(Of Boolean) permission values, each paired with its own
        ''' Specified flag.
        ''' </summary>
        Private permissionsCreateField As System.Nullable(Of Boolean)
        
        Private permissionsCreateFieldSpecified As Boolean
        
        Private permissionsDeleteField As System.Nullable(Of Boolean)
        
        Private permissionsDeleteFieldSpecified As Boolean
        
        Private permissionsEditField As System.Nullable(Of Boolean)
        
        Private permissionsEditFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of permissionsReadField and the other flags; the class makes no
        ''' check that these permissions are consistent.
        ''' </summary>
        Private permissionsModifyAllRecordsField As System.Nullable(Of Boolean)
        
        Private permissionsModifyAllRecordsFieldSpecified As Boolean
        
        Private permissionsReadField As System.Nullable(Of Boolean)
        
        Private permissionsReadFieldSpecified As Boolean
        
        Private permissionsViewAllRecordsField As System.Nullable(Of Boolean)
        
        Private permissionsViewAllRecordsFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain string with no Specified partner, so a Nothing value is written as a nil
        ''' element.
        ''' </summary>
        Private sobjectTypeField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As User
            Get
                ' Returns the stored User reference as it is; CreatedById is kept separately.
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Left out of the XML unless CreatedDateSpecified is also True.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Defaults to False on a new ObjectPermissions.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                ' Changes only the nested User; LastModifiedById keeps its previous string.
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Carries both date and time in the XML, since no DataType is set.
                Me.lastModifiedDateField = value
                Me.RaisePropertyChanged("LastModifiedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                ' Without this flag set to True, LastModifiedDate is not written.
                Me.lastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Parent() As PermissionSet
            Get
                Return Me.parentField
            End Get
            Set
                ' Assigning Parent leaves ParentId unchanged; a caller that sends both must keep
                ' them in step.
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                ' Written at Order 7, directly after Parent.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property PermissionsCreate() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsCreateField
            End Get
            Set
                ' Nothing, True and False each serialize differently once
                ' PermissionsCreateSpecified is True.
                Me.permissionsCreateField = value
                Me.RaisePropertyChanged("PermissionsCreate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsCreateSpecified() As Boolean
            Get
                Return Me.permissionsCreateFieldSpecified
            End Get
            Set
                ' Example: PermissionsCreate set to True with this flag False sends no element, so
                ' the true value never leaves the object.
                Me.permissionsCreateFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsCreateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property PermissionsDelete() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsDeleteField
            End Get
            Set
                ' Stored with no check against PermissionsEdit or PermissionsRead.
                Me.permissionsDeleteField = value
                Me.RaisePropertyChanged("PermissionsDelete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsDeleteSpecified() As Boolean
            Get
                Return Me.permissionsDeleteFieldSpecified
            End Get
            Set
                ' Must be set by the caller, because the PermissionsDelete setter does not set it.
                Me.permissionsDeleteFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsDeleteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property PermissionsEdit() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsEditField
            End Get
            Set
                ' Stored as given; nothing here requires PermissionsRead to be True as well.
                Me.permissionsEditField = value
                Me.RaisePropertyChanged("PermissionsEdit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsEditSpecified() As Boolean
            Get
                Return Me.permissionsEditFieldSpecified
            End Get
            Set
                ' XmlSerializer pairs this flag with PermissionsEdit by its name, so the two names
                ' must stay in step.
                Me.permissionsEditFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsEditSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property PermissionsModifyAllRecords() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsModifyAllRecordsField
            End Get
            Set
                ' Any combination is accepted here: True can be stored even when PermissionsRead
                ' or PermissionsViewAllRecords is False.
                Me.permissionsModifyAllRecordsField = value
                Me.RaisePropertyChanged("PermissionsModifyAllRecords")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsModifyAllRecordsSpecified() As Boolean
            Get
                Return Me.permissionsModifyAllRecordsFieldSpecified
            End Get
            Set
                ' When True and PermissionsModifyAllRecords is Nothing, the element is written as
                ' nil.
                Me.permissionsModifyAllRecordsFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsModifyAllRecordsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property PermissionsRead() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsReadField
            End Get
            Set
                ' No other permission flag is read or changed when this one is set.
                Me.permissionsReadField = value
                Me.RaisePropertyChanged("PermissionsRead")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsReadSpecified() As Boolean
            Get
                Return Me.permissionsReadFieldSpecified
            End Get
            Set
                ' Defaults to False, so PermissionsRead is omitted unless the caller sets this
                ' flag.
                Me.permissionsReadFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsReadSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property PermissionsViewAllRecords() As System.Nullable(Of Boolean)
            Get
                Return Me.permissionsViewAllRecordsField
            End Get
            Set
                ' Stored separately from PermissionsRead, with no check that they agree.
                Me.permissionsViewAllRecordsField = value
                Me.RaisePropertyChanged("PermissionsViewAllRecords")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PermissionsViewAllRecordsSpecified() As Boolean
            Get
                Return Me.permissionsViewAllRecordsFieldSpecified
            End Get
            Set
                ' The last permission flag's Specified partner; it controls only whether
                ' PermissionsViewAllRecords is written.
                Me.permissionsViewAllRecordsFieldSpecified = value
                Me.RaisePropertyChanged("PermissionsViewAllRecordsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property SobjectType() As String
            Get
                Return Me.sobjectTypeField
            End Get
            Set
                ' Stored as any string, with no check against known object names.
                Me.sobjectTypeField = value
                Me.RaisePropertyChanged("SobjectType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Assigned like any other date; the setter does not enforce read-only behavior.
                Me.systemModstampField = value
                Me.RaisePropertyChanged("SystemModstamp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.systemModstampFieldSpecified
            End Get
            Set
                ' The final setter of the document; it stores the flag first and then calls
                ' RaisePropertyChanged, the same order every setter here uses.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
    End Class
    
End Namespace
