' Defines record classes for a SOAP service, each inheriting sObject and exposing public
' properties that XmlSerializer writes as elements in a fixed Order and fills back when reading.
' Every property keeps a private backing field, and each setter stores the value and then calls
' the inherited RaisePropertyChanged with the property's own name. Every Nullable field is paired
' with a Boolean Specified flag that the serializer matches by name, so a caller must set both the
' value and the flag for the element to be sent; String and object fields have no flag. No setter
' checks, derives or synchronizes any other field, so every link between fields, such as a nested
' object and its Id, is left to the caller. Option Strict forbids implicit narrowing conversions
' and late binding in this file, and Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ComponentModel


''' <summary>
''' XmlSerializer writes the members inherited from sObject before the ones declared here, which
''' is why Order restarts at 0 in each class. Once any member carries an Order, every serialized
''' member must carry one, and elements are written and expected in that sequence. A new
''' property needs its own unused Order number, and renumbering changes the element sequence on
''' the wire. The wire type name is the class name in the namespace below, so renaming the class
''' changes the xsi:type written for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Holiday
    Inherits sObject
    
    ''' <summary>
    ''' A Nullable field with a Specified flag has three wire states: no element (flag False), a
    ''' nil element (flag True, value Nothing), or an element holding the value (flag True,
    ''' value set).
    ''' </summary>
    Private activityDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' When reading, the serializer sets the flag to True for each element it finds. An object
    ''' read and then written back therefore keeps absent elements absent.
    ''' </summary>
    Private activityDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holiday declares 22 serialized properties of its own, Order 0 to 21: 13 Nullable values that
    ''' each have a Specified flag, and 9 reference types that have none. A newly constructed
    ''' instance, with every field at its default, therefore writes 9 nil elements and leaves out
    ''' the other 13 until their flags are set.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable keeps "no value" apart from any real date, whereas a plain Date field would start
    ''' at its minimum value and could not show that nothing was set.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Backing store only; the serializer reads and writes the public CreatedDateSpecified
    ''' property, so assigning this field directly from inside the class would skip the change
    ''' notice.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds whatever string is assigned; no length, trimming or content check happens on
    ''' assignment or before writing.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Nullable so that zero and no value differ: 0 with the flag True writes an element holding 0,
    ''' Nothing with the flag True writes nil, and either value with the flag False writes nothing.
    ''' </summary>
    Private endTimeInMinutesField As System.Nullable(Of Integer)
    
    Private endTimeInMinutesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three-valued: True, False or Nothing, and none of them reaches the wire until
    ''' IsAllDaySpecified is True. Leaving the flag False is therefore not the same as sending
    ''' False.
    ''' </summary>
    Private isAllDayField As System.Nullable(Of Boolean)
    
    Private isAllDayFieldSpecified As Boolean
    
    ''' <summary>
    ''' Not linked to the Recurrence fields below; setting this to False clears none of them, and
    ''' each of those is still written whenever its own flag or nullability allows.
    ''' </summary>
    Private isRecurrenceField As System.Nullable(Of Boolean)
    
    Private isRecurrenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a whole User object rather than a key; when set, the serializer writes it as a nested
    ''' element containing that User's own serialized members, so what goes out depends on how the
    ''' User was filled.
    ''' </summary>
    Private lastModifiedByField As User
    
    ''' <summary>
    ''' Kept apart from lastModifiedByField in the same way as the creator pair, so a caller that
    ''' changes the modifier must update both if they are to agree on the wire.
    ''' </summary>
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Written as a full dateTime, so the Kind rule given for CreatedDate also decides this field's
    ''' zone suffix.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing here requires a value or compares it with other Holiday names, so duplicates and
    ''' Nothing both pass through unchanged.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Accepts any Integer, including 0, negatives or numbers above 31; it is not checked against
    ''' RecurrenceType or against the length of any month.
    ''' </summary>
    Private recurrenceDayOfMonthField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfMonthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nullable, so a mask of 0 and no mask stay distinct: with the flag True, 0 writes an element
    ''' holding 0 while Nothing writes nil.
    ''' </summary>
    Private recurrenceDayOfWeekMaskField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfWeekMaskFieldSpecified As Boolean
    
    ''' <summary>
    ''' Because only the day is written, two values that differ only in time of day are sent
    ''' identically and read back as the same midnight value.
    ''' </summary>
    Private recurrenceEndDateOnlyField As System.Nullable(Of Date)
    
    Private recurrenceEndDateOnlyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free string; no list of allowed values is checked here, so a misspelt value goes out exactly
    ''' as typed.
    ''' </summary>
    Private recurrenceInstanceField As String
    
    ''' <summary>
    ''' Worked case: RecurrenceInterval = 2 with its flag left False sends no element; setting
    ''' RecurrenceIntervalSpecified = True then sends an element holding 2; setting the value back
    ''' to Nothing while the flag stays True sends nil.
    ''' </summary>
    Private recurrenceIntervalField As System.Nullable(Of Integer)
    
    Private recurrenceIntervalFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String, unlike the Integer day-of-month field, so it has no Specified partner and a
    ''' Nothing value is sent as nil rather than left out.
    ''' </summary>
    Private recurrenceMonthOfYearField As String
    
    ''' <summary>
    ''' Starts as Nothing with its flag False, so a recurrence built without setting it sends no
    ''' start element at all.
    ''' </summary>
    Private recurrenceStartDateField As System.Nullable(Of Date)
    
    Private recurrenceStartDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' String, so this object offers no way to omit the element: the only choices are a value or
    ''' nil.
    ''' </summary>
    Private recurrenceTypeField As String
    
    Private startTimeInMinutesField As System.Nullable(Of Integer)
    
    Private startTimeInMinutesFieldSpecified As Boolean
    
    ''' <summary>
    ''' After a read, the value and its flag stay as received, so sending the same object back
    ''' includes this stamp unless the caller clears SystemModstampSpecified first.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType "date" writes only the calendar day in yyyy-MM-dd form. Any time of day in the
    ''' Date is dropped on write and comes back as midnight on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=0)>  _
    Public Property ActivityDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored Nullable unchanged, with no default; after a read, Nothing alone
            ' cannot tell an absent element from a nil one, so check ActivityDateSpecified as
            ' well.
            Return Me.activityDateField
        End Get
        Set
            ' Assigning a value does not set ActivityDateSpecified. While that flag is False
            ' the element is omitted, so a caller who sets only the date sends nothing for it.
            ' The same holds for every value that has a Specified partner.
            Me.activityDateField = value
            ' The notice is raised on every assignment, including one that stores the value
            ' already held. The string must match the property name exactly for listeners that
            ' look the property up by name.
            Me.RaisePropertyChanged("ActivityDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer links this Boolean to ActivityDate by name alone. False omits the element,
    ''' True writes it, and True while the value is Nothing writes an xsi:nil element. Renaming
    ''' either half breaks the link without any error, and XmlIgnore keeps the flag itself out
    ''' of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivityDateSpecified() As Boolean
        Get
            ' Reports the flag only; it says nothing about whether ActivityDate currently holds a
            ' value.
            Return Me.activityDateFieldSpecified
        End Get
        Set
            ' Changing the flag never touches the stored date, so setting it False drops the
            ' element while the date stays in memory for a later True.
            Me.activityDateFieldSpecified = value
            ' Changing the flag raises its own notice under the Specified name, separate from
            ' the value's notice.
            Me.RaisePropertyChanged("ActivityDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy and CreatedById are stored independently, and setting one leaves the other
    ''' unchanged. The nested User and the Id can therefore disagree, and both are written if
    ''' both are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' The field is stored before the notice is raised, so anything run from the notice
            ' reads the new User.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    ''' With no DataType this goes out as a full dateTime. The Date's Kind decides the zone
    ''' suffix: Utc writes "Z", Local writes the machine offset, and Unspecified writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' No Kind conversion is done on assignment; the Date is kept exactly as given, and its
            ' Kind matters only when the serializer writes it.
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
    ''' String and other reference-type properties have no Specified flag. With IsNullable True,
    ''' a Nothing value is always written as an xsi:nil element and is never omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' The setter accepts any Integer, including negatives; no range or ordering against
    ''' StartTimeInMinutes is enforced here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property EndTimeInMinutes() As System.Nullable(Of Integer)
        Get
            ' Returns the stored minutes unchanged; no conversion to hours or to a time of day is
            ' made here.
            Return Me.endTimeInMinutesField
        End Get
        Set
            Me.endTimeInMinutesField = value
            Me.RaisePropertyChanged("EndTimeInMinutes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeInMinutesSpecified() As Boolean
        Get
            Return Me.endTimeInMinutesFieldSpecified
        End Get
        Set
            Me.endTimeInMinutesFieldSpecified = value
            Me.RaisePropertyChanged("EndTimeInMinutesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' StartTimeInMinutes and EndTimeInMinutes go out alongside this whenever their own flags are
    ''' True, whatever IsAllDay holds; nothing here clears or suppresses them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsAllDay() As System.Nullable(Of Boolean)
        Get
            Return Me.isAllDayField
        End Get
        Set
            Me.isAllDayField = value
            Me.RaisePropertyChanged("IsAllDay")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAllDaySpecified() As Boolean
        Get
            Return Me.isAllDayFieldSpecified
        End Get
        Set
            Me.isAllDayFieldSpecified = value
            Me.RaisePropertyChanged("IsAllDaySpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Assigning a different User here has no effect on LastModifiedDate or
            ' LastModifiedById; no audit field is updated automatically.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Stored as given; no setter in this class stamps it with the current time when other
            ' fields change.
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
    ''' Order numbers in this class follow the alphabetical order of the property names, from 0 for
    ''' ActivityDate to 21 for SystemModstamp. Keeping that pattern for an inserted property means
    ''' renumbering every property after it, which changes the element sequence.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' The mask is stored and sent as a plain Integer, and no bit pattern is checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    ''' Date-only like ActivityDate, so any time of day is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=14)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property RecurrenceInstance() As String
        Get
            Return Me.recurrenceInstanceField
        End Get
        Set
            Me.recurrenceInstanceField = value
            Me.RaisePropertyChanged("RecurrenceInstance")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property RecurrenceInterval() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceIntervalField
        End Get
        Set
            ' Zero and negative intervals are stored and sent without complaint; nothing here
            ' requires a positive step.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' Date-only as well. No check here keeps it before RecurrenceEndDateOnly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=18)>  _
    Public Property RecurrenceStartDate() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceStartDateField
        End Get
        Set
            Me.recurrenceStartDateField = value
            Me.RaisePropertyChanged("RecurrenceStartDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceStartDateSpecified() As Boolean
        Get
            Return Me.recurrenceStartDateFieldSpecified
        End Get
        Set
            Me.recurrenceStartDateFieldSpecified = value
            Me.RaisePropertyChanged("RecurrenceStartDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property RecurrenceType() As String
        Get
            Return Me.recurrenceTypeField
        End Get
        Set
            ' Changing the type does not reset any of the other Recurrence fields, so values set
            ' for an earlier type are still sent.
            Me.recurrenceTypeField = value
            Me.RaisePropertyChanged("RecurrenceType")
        End Set
    End Property
    
    ''' <summary>
    ''' Either minute field can be sent while the other is left out, since each has its own
    ''' Specified flag; a start with no end, or the reverse, is not refused here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property StartTimeInMinutes() As System.Nullable(Of Integer)
        Get
            Return Me.startTimeInMinutesField
        End Get
        Set
            Me.startTimeInMinutesField = value
            Me.RaisePropertyChanged("StartTimeInMinutes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeInMinutesSpecified() As Boolean
        Get
            Return Me.startTimeInMinutesFieldSpecified
        End Get
        Set
            Me.startTimeInMinutesFieldSpecified = value
            Me.RaisePropertyChanged("StartTimeInMinutesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Full dateTime, unlike the date-only recurrence fields above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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

''' <summary>
''' Name and NameNorm are separate strings. Setting Name does not update NameNorm.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class HashtagDefinition
    Inherits sObject
    
    ''' <summary>
    ''' Besides the inherited members, this class declares five serialized elements, numbered 0
    ''' to 4 in the order below.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds only the number assigned or read; it is not computed from anything in this class, and
    ''' negative values pass through unchanged.
    ''' </summary>
    Private hashtagCountField As System.Nullable(Of Integer)
    
    Private hashtagCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' A fresh instance writes nil for Name and NameNorm, its only two string elements, and omits
    ''' the three Nullable ones until their flags are set.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Filled only by assignment or by reading and never derived from Name, so after Name changes,
    ''' the old NameNorm is still what gets sent.
    ''' </summary>
    Private nameNormField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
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
    ''' With HashtagCountSpecified False the count is left out entirely, so a count of 0 reaches the
    ''' wire only once the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property HashtagCount() As System.Nullable(Of Integer)
        Get
            Return Me.hashtagCountField
        End Get
        Set
            Me.hashtagCountField = value
            Me.RaisePropertyChanged("HashtagCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HashtagCountSpecified() As Boolean
        Get
            Return Me.hashtagCountFieldSpecified
        End Get
        Set
            Me.hashtagCountFieldSpecified = value
            Me.RaisePropertyChanged("HashtagCountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Raises only the Name notice; no NameNorm notice follows, which matches NameNorm
            ' staying unchanged.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property NameNorm() As String
        Get
            Return Me.nameNormField
        End Get
        Set
            Me.nameNormField = value
            Me.RaisePropertyChanged("NameNorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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

''' <summary>
''' Declares four serialized members, Order 0 to 3; only SystemModstamp has a Specified flag, so a
''' fresh instance writes three nil elements and omits the stamp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class GroupMember
    Inherits sObject
    
    ''' <summary>
    ''' Group and GroupId are independent. Assigning a Group does not fill GroupId, and clearing
    ''' one leaves the other.
    ''' </summary>
    Private groupField As Group
    
    Private groupIdField As String
    
    ''' <summary>
    ''' The only Nullable in this class, so it is the only element that can be left out rather than
    ''' sent as nil.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Separate from groupIdField; the class never compares the two, so they may hold the same
    ''' string or different ones.
    ''' </summary>
    Private userOrGroupIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Group() As Group
        Get
            Return Me.groupField
        End Get
        Set
            Me.groupField = value
            Me.RaisePropertyChanged("Group")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property GroupId() As String
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
            Me.RaisePropertyChanged("GroupId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    ''' Held as a plain string; nothing here checks whether it names a user or a group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            Me.userOrGroupIdField = value
            Me.RaisePropertyChanged("UserOrGroupId")
        End Set
    End Property
End Class

''' <summary>
''' AccessLevel and RowCause are free strings with no allowed-value check on this side.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ForecastShare
    Inherits sObject
    
    ''' <summary>
    ''' Of the eight elements declared here, Order 0 to 7, only CanSubmit and LastModifiedDate have
    ''' Specified flags, so a fresh instance writes six nil elements and omits two.
    ''' </summary>
    Private accessLevelField As String
    
    Private canSubmitField As System.Nullable(Of Boolean)
    
    Private canSubmitFieldSpecified As Boolean
    
    ''' <summary>
    ''' This class declares only modifier fields, with no creator or created-date counterparts, so
    ''' it writes no CreatedBy element of its own.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Written as a full dateTime with no DataType, so the Date's Kind decides the zone suffix as
    ''' it does for the other dateTime fields.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private rowCauseField As String
    
    Private userOrGroupIdField As String
    
    ''' <summary>
    ''' Sent alongside UserOrGroupId with no rule here that only one of them be set.
    ''' </summary>
    Private userRoleIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AccessLevel() As String
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
            Me.RaisePropertyChanged("AccessLevel")
        End Set
    End Property
    
    ''' <summary>
    ''' With CanSubmitSpecified False the element is absent, which differs from sending False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CanSubmit() As System.Nullable(Of Boolean)
        Get
            Return Me.canSubmitField
        End Get
        Set
            Me.canSubmitField = value
            Me.RaisePropertyChanged("CanSubmit")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CanSubmitSpecified() As Boolean
        Get
            Return Me.canSubmitFieldSpecified
        End Get
        Set
            Me.canSubmitFieldSpecified = value
            Me.RaisePropertyChanged("CanSubmitSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property RowCause() As String
        Get
            Return Me.rowCauseField
        End Get
        Set
            Me.rowCauseField = value
            Me.RaisePropertyChanged("RowCause")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property UserOrGroupId() As String
        Get
            Return Me.userOrGroupIdField
        End Get
        Set
            Me.userOrGroupIdField = value
            Me.RaisePropertyChanged("UserOrGroupId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property UserRoleId() As String
        Get
            Return Me.userRoleIdField
        End Get
        Set
            Me.userRoleIdField = value
            Me.RaisePropertyChanged("UserRoleId")
        End Set
    End Property
End Class

''' <summary>
''' Declares seven elements, Order 0 to 6; PermissionsEdit, PermissionsRead and SystemModstamp carry
''' Specified flags, so a fresh instance writes four nil elements and omits three.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FieldPermissions
    Inherits sObject
    
    ''' <summary>
    ''' The element is named Field because the serializer takes the name from the property, not from
    ''' this backing field's name.
    ''' </summary>
    Private fieldField As String
    
    ''' <summary>
    ''' Holds a nested PermissionSet object, written with that object's own serialized members when
    ''' set.
    ''' </summary>
    Private parentField As PermissionSet
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Nullable Boolean, so True, False and Nothing are three distinct values on the wire once
    ''' PermissionsEditSpecified is True.
    ''' </summary>
    Private permissionsEditField As System.Nullable(Of Boolean)
    
    Private permissionsEditFieldSpecified As Boolean
    
    Private permissionsReadField As System.Nullable(Of Boolean)
    
    Private permissionsReadFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored apart from Field with no check that the two values are consistent.
    ''' </summary>
    Private sobjectTypeField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    ''' <summary>
    ''' Parent and ParentId are stored separately and are not kept in step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Parent() As PermissionSet
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    ''' PermissionsEdit and PermissionsRead are independent. Nothing here makes one imply the
    ''' other, and each needs its own Specified flag set to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property PermissionsEdit() As System.Nullable(Of Boolean)
        Get
            Return Me.permissionsEditField
        End Get
        Set
            ' Worked case: PermissionsEdit = True with its flag True and PermissionsRead left
            ' unset writes an edit element holding true and no read element at all.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
            Me.RaisePropertyChanged("SobjectType")
        End Set
    End Property
    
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
End Class

''' <summary>
''' None of its four elements, Order 0 to 3, has a Specified flag, so a fresh instance writes four
''' nil elements and no element here can be left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedTrackedChange
    Inherits sObject
    
    Private feedItemIdField As String
    
    Private fieldNameField As String
    
    ''' <summary>
    ''' An Integer or other value type assigned here is boxed, so the getter hands back an Object,
    ''' and under Option Strict On converting it back needs an explicit cast.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Kept apart from newValueField; nothing compares them, so equal old and new values are stored
    ''' and sent as given.
    ''' </summary>
    Private oldValueField As Object
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            ' Stored as a plain string with no check that it refers to anything.
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property FieldName() As String
        Get
            Return Me.fieldNameField
        End Get
        Set
            ' Holds a name only; nothing checks that NewValue and OldValue suit the field it
            ' names.
            Me.fieldNameField = value
            Me.RaisePropertyChanged("FieldName")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared As Object, so the serializer writes an xsi:type naming the runtime type. A
    ''' runtime type the serializer was not built to know raises an error when writing. On read,
    ''' the xsi:type in the document decides the type returned, so callers must test the type
    ''' before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property NewValue() As Object
        Get
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rules as NewValue. The old and new values may hold different runtime types, or one
    ''' may be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
End Class

''' <summary>
''' Eight elements, Order 0 to 7; CreatedDate, IsDeleted and LastModifiedDate have Specified flags,
''' so a fresh instance writes five nil elements and omits three.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class FeedPollVote
    Inherits sObject
    
    ''' <summary>
    ''' Holds the nested FeedPollChoice object, written with that object's own serialized members
    ''' when set.
    ''' </summary>
    Private choiceField As FeedPollChoice
    
    Private choiceIdField As String
    
    ''' <summary>
    ''' Holds a nested User, written with its own members when set, and not linked to
    ''' createdByIdField.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Starts as Nothing with its flag False, so no created date is sent until both are set.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each class numbers its own elements from 0, so this FeedItemId is Order 5 here while the
    ''' same name is Order 0 in FeedTrackedChange.
    ''' </summary>
    Private feedItemIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Only a modified date is kept for a vote; no LastModifiedBy pair is declared in this class.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Choice and ChoiceId are not kept in step; each is written as set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Choice() As FeedPollChoice
        Get
            Return Me.choiceField
        End Get
        Set
            Me.choiceField = value
            Me.RaisePropertyChanged("Choice")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ChoiceId() As String
        Get
            Return Me.choiceIdField
        End Get
        Set
            Me.choiceIdField = value
            Me.RaisePropertyChanged("ChoiceId")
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
    Public Property FeedItemId() As String
        Get
            Return Me.feedItemIdField
        End Get
        Set
            Me.feedItemIdField = value
            Me.RaisePropertyChanged("FeedItemId")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing and False are different on the wire only while IsDeletedSpecified is True: nil
    ''' versus false. With the flag False, neither is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
End Class
