' Data classes for the XML serializer: four record types, each inheriting sObject, keep one
' private backing field per XML element and expose it through a property whose Get returns the
' field and whose Set stores the value with no checks. A value-typed member (Date, Boolean or
' Integer held as Nullable) is paired with a Boolean property whose name ends in Specified. The
' XmlSerializer leaves the element out when that flag is False and sets the flag to True when it
' reads the element, so a caller who sends a record must set both the value and its flag.
' Reference-typed members (String, User, QueryResult) have no flag, and IsNullable makes a Nothing
' value go out as an element marked xsi:nil. The per-day times in BusinessHours use the xs:time
' data type, so only the clock time of each Date is written.
Option Strict On
Option Explicit On



''' <summary>
''' Record of one set of business hours: a start and an end time for each day from Monday to Sunday,
''' active and default flags, a name, a time-zone key string, audit fields and a Cases result.
''' DesignerCategory("code") keeps the designer from opening the class, DebuggerStepThrough makes
''' the debugger step over its accessors, and XmlType sets the namespace the serializer uses for the
''' type's XML name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class BusinessHours
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed, like the User and String fields, so it has no Specified companion; when it
    ''' is Nothing, IsNullable on the Cases property still makes the serializer write an element,
    ''' marked xsi:nil=true, instead of leaving it out.
    ''' </summary>
    Private casesField As QueryResult
    
    ''' <summary>
    ''' The related User object and the Id string declared next to it are stored separately;
    ''' assigning one does not change the other, so a caller can send an Id, an object, both, or
    ''' neither.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable(Of Date) starts with no value, and it reaches the XML only when
    ''' createdDateFieldSpecified is True, so assigning CreatedDate alone sends nothing.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Serializer flag for CreatedDate; because the class is marked Serializable, runtime
    ''' serialization copies this private field too, so a copied record keeps the same decision to
    ''' send or omit.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a full Date, yet the DataType "time" on FridayEndTime means only its clock time is
    ''' written: two Dates on different days that both read 17:30 produce the same FridayEndTime
    ''' element.
    ''' </summary>
    Private fridayEndTimeField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Needed for FridayEndTime to appear at all: with the value set to 18:00 but this flag False,
    ''' the written XML has no FridayEndTime element.
    ''' </summary>
    Private fridayEndTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The start and end fields of each day are independent; nothing here requires a start to have
    ''' a matching end or to come before it.
    ''' </summary>
    Private fridayStartTimeField As System.Nullable(Of Date)
    
    Private fridayStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three cases on the wire, chosen together with isActiveFieldSpecified: flag False omits the
    ''' element; flag True with Nothing writes xsi:nil=true; flag True with True or False writes
    ''' that value.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same value-plus-flag scheme as isActiveField, so marking a record both active and default
    ''' takes four assignments: IsActive, IsActiveSpecified, IsDefault and IsDefaultSpecified.
    ''' </summary>
    Private isDefaultField As System.Nullable(Of Boolean)
    
    Private isDefaultFieldSpecified As Boolean
    
    ''' <summary>
    ''' Mirrors createdByField for the last modifier, again paired with a separate Id string that is
    ''' not kept in step with it.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Audit date with the same Specified rule as createdDateField; unlike the weekday times, its
    ''' property sets no DataType, so it is written as a full date and time.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Monday follows the Friday pattern: each of the two times has its own flag, so sending a full
    ''' Monday takes four assignments, two times and two flags.
    ''' </summary>
    Private mondayEndTimeField As System.Nullable(Of Date)
    
    Private mondayEndTimeFieldSpecified As Boolean
    
    Private mondayStartTimeField As System.Nullable(Of Date)
    
    Private mondayStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' No flag governs this string, so after reading, a missing Name element and one marked nil
    ''' both leave Nothing here and cannot be told apart afterwards.
    ''' </summary>
    Private nameField As String
    
    Private saturdayEndTimeField As System.Nullable(Of Date)
    
    Private saturdayEndTimeFieldSpecified As Boolean
    
    Private saturdayStartTimeField As System.Nullable(Of Date)
    
    Private saturdayStartTimeFieldSpecified As Boolean
    
    Private sundayEndTimeField As System.Nullable(Of Date)
    
    Private sundayEndTimeFieldSpecified As Boolean
    
    Private sundayStartTimeField As System.Nullable(Of Date)
    
    Private sundayStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' After a record is read, SystemModstampSpecified shows whether the element was present at
    ''' all, which HasValue alone cannot show when the element arrived as nil.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private thursdayEndTimeField As System.Nullable(Of Date)
    
    Private thursdayEndTimeFieldSpecified As Boolean
    
    Private thursdayStartTimeField As System.Nullable(Of Date)
    
    Private thursdayStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as free text; nothing in this class checks it against a list of zones or applies it
    ''' to the weekday times.
    ''' </summary>
    Private timeZoneSidKeyField As String
    
    Private tuesdayEndTimeField As System.Nullable(Of Date)
    
    Private tuesdayEndTimeFieldSpecified As Boolean
    
    Private tuesdayStartTimeField As System.Nullable(Of Date)
    
    Private tuesdayStartTimeFieldSpecified As Boolean
    
    Private wednesdayEndTimeField As System.Nullable(Of Date)
    
    Private wednesdayEndTimeFieldSpecified As Boolean
    
    Private wednesdayStartTimeField As System.Nullable(Of Date)
    
    Private wednesdayStartTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Cases() As QueryResult
        Get
            ' The accessors hold no logic, and the XmlSerializer reads and writes the XML through
            ' these public properties rather than through the private fields.
            Return Me.casesField
        End Get
        Set
            ' Any QueryResult, including Nothing, is stored as given; nothing is validated and no
            ' change is signalled.
            Me.casesField = value
        End Set
    End Property
    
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
            ' CreatedById is not checked and is not derived from CreatedBy.
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns Nothing until a value is assigned or read from XML, so callers must check
            ' HasValue before reading .Value, which throws when there is no value.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning Nothing while CreatedDateSpecified is True makes the next write emit
            ' CreatedDate with xsi:nil=true instead of omitting it.
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with
            ' CreatedDate by the Specified suffix on that name, so renaming either property breaks
            ' the pairing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' When writing, callers set this themselves, and nothing ties it to whether
            ' CreatedDate has a value; when reading, the serializer sets it once the CreatedDate
            ' element is found.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property FridayEndTime() As System.Nullable(Of Date)
        Get
            ' Read back through the time DataType, so after deserialization only the clock part of
            ' this Date comes from the XML.
            Return Me.fridayEndTimeField
        End Get
        Set
            ' Stored as given; the date part of the assigned Date stays in the object but is
            ' dropped when the element is written.
            Me.fridayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FridayEndTimeSpecified() As Boolean
        Get
            Return Me.fridayEndTimeFieldSpecified
        End Get
        Set
            ' For example, FridayEndTime = 18:00 with this left False yields XML that has no
            ' FridayEndTime element.
            Me.fridayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property FridayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.fridayStartTimeField
        End Get
        Set
            ' There is no check that FridayStartTime is earlier than FridayEndTime, or that both
            ' are set.
            Me.fridayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FridayStartTimeSpecified() As Boolean
        Get
            Return Me.fridayStartTimeFieldSpecified
        End Get
        Set
            ' Separate from FridayEndTimeSpecified: if a caller sends only a start time, only this
            ' flag is True and the end element is omitted.
            Me.fridayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            ' Returns a Nullable(Of Boolean); Nothing means no value was read or set, which is a
            ' distinct state from False.
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            ' Setting this True while IsActive is Nothing sends an explicit nil rather than
            ' nothing.
            Me.isActiveFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set
            ' IsDefault is stored with no relation to IsActive; a record can hold any combination
            ' of the two.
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
            ' Same role for IsDefault as IsActiveSpecified has for IsActive.
            Me.isDefaultFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            ' Returns the User held in the field, or Nothing when the element was absent or nil.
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
            ' Stored without checking that it matches LastModifiedBy.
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
            ' Written in full date-and-time form whenever LastModifiedDateSpecified is True.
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property MondayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.mondayEndTimeField
        End Get
        Set
            ' Stored as a full Date; only the clock time is sent, as with the other day times.
            Me.mondayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MondayEndTimeSpecified() As Boolean
        Get
            Return Me.mondayEndTimeFieldSpecified
        End Get
        Set
            ' Independent of MondayStartTimeSpecified; each Monday time is sent or omitted on its
            ' own.
            Me.mondayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property MondayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.mondayStartTimeField
        End Get
        Set
            ' With this set and MondayStartTimeSpecified left False, the serializer writes no
            ' MondayStartTime element.
            Me.mondayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MondayStartTimeSpecified() As Boolean
        Get
            Return Me.mondayStartTimeFieldSpecified
        End Get
        Set
            Me.mondayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Nothing is stored as is and goes out as a nil Name element on the next write.
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property SaturdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.saturdayEndTimeField
        End Get
        Set
            ' Saturday end time, handled like the other day times: clock part only, sent only with
            ' its flag.
            Me.saturdayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SaturdayEndTimeSpecified() As Boolean
        Get
            Return Me.saturdayEndTimeFieldSpecified
        End Get
        Set
            Me.saturdayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property SaturdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.saturdayStartTimeField
        End Get
        Set
            ' Weekend times use the same rules as weekday ones; a day can be left empty by leaving
            ' its flags False.
            Me.saturdayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SaturdayStartTimeSpecified() As Boolean
        Get
            Return Me.saturdayStartTimeFieldSpecified
        End Get
        Set
            Me.saturdayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property SundayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.sundayEndTimeField
        End Get
        Set
            ' Sunday end time; no check ties it to SundayStartTime.
            Me.sundayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SundayEndTimeSpecified() As Boolean
        Get
            Return Me.sundayEndTimeFieldSpecified
        End Get
        Set
            Me.sundayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property SundayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.sundayStartTimeField
        End Get
        Set
            Me.sundayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SundayStartTimeSpecified() As Boolean
        Get
            Return Me.sundayStartTimeFieldSpecified
        End Get
        Set
            ' Flag for SundayStartTime; True with no value writes a nil element for that day.
            Me.sundayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Written as a full date and time when SystemModstampSpecified is True, like the other
            ' audit dates.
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property ThursdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.thursdayEndTimeField
        End Get
        Set
            ' Thursday end time, stored as a full Date with only its time sent.
            Me.thursdayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThursdayEndTimeSpecified() As Boolean
        Get
            Return Me.thursdayEndTimeFieldSpecified
        End Get
        Set
            Me.thursdayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property ThursdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.thursdayStartTimeField
        End Get
        Set
            ' Same rules as the other start times: clock part only, written only when its flag is
            ' True.
            Me.thursdayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThursdayStartTimeSpecified() As Boolean
        Get
            Return Me.thursdayStartTimeFieldSpecified
        End Get
        Set
            Me.thursdayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TimeZoneSidKey() As String
        Get
            Return Me.timeZoneSidKeyField
        End Get
        Set
            ' Any string is accepted, including Nothing, which goes out as a nil element.
            Me.timeZoneSidKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property TuesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.tuesdayEndTimeField
        End Get
        Set
            ' Tuesday end time; the assigned Date's date part is kept in memory but not sent.
            Me.tuesdayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TuesdayEndTimeSpecified() As Boolean
        Get
            Return Me.tuesdayEndTimeFieldSpecified
        End Get
        Set
            Me.tuesdayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property TuesdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.tuesdayStartTimeField
        End Get
        Set
            ' No ordering check against TuesdayEndTime.
            Me.tuesdayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TuesdayStartTimeSpecified() As Boolean
        Get
            Return Me.tuesdayStartTimeFieldSpecified
        End Get
        Set
            Me.tuesdayStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property WednesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.wednesdayEndTimeField
        End Get
        Set
            ' Wednesday end time, handled like the other days.
            Me.wednesdayEndTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WednesdayEndTimeSpecified() As Boolean
        Get
            Return Me.wednesdayEndTimeFieldSpecified
        End Get
        Set
            Me.wednesdayEndTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true)>  _
    Public Property WednesdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.wednesdayStartTimeField
        End Get
        Set
            ' Stored as given, so the date part of the Date is ignored when written.
            Me.wednesdayStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WednesdayStartTimeSpecified() As Boolean
        Get
            Return Me.wednesdayStartTimeFieldSpecified
        End Get
        Set
            ' Last of the per-day flags; each of the fourteen day times has its own flag, and any
            ' left False is omitted.
            Me.wednesdayStartTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class BrandTemplate
    Inherits sObject
    
    ''' <summary>
    ''' BrandTemplate shares the audit shape of BusinessHours (creator and modifier as User objects
    ''' plus Id strings, created, modified and system dates) and adds text fields; its only
    ''' Specified flags belong to the three dates and IsActive.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Description, DeveloperName, Name, NamespacePrefix and Value are plain strings with no flag,
    ''' so each is written on every serialization, as text or as a nil element.
    ''' </summary>
    Private descriptionField As String
    
    Private developerNameField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' With IsActive = False but this flag False, the False is not written, and a reader sees the
    ''' same absent element as for an unset value.
    ''' </summary>
    Private isActiveFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds Value as a single string; no length or format rule is applied here.
    ''' </summary>
    Private valueField As String
    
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
            ' Behaves like BusinessHours.CreatedDate: it is Nothing until set or read, and written
            ' only when CreatedDateSpecified is True.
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
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            ' Stores the Nullable(Of Boolean) as given; it is sent only if IsActiveSpecified is
            ' True.
            Me.isActiveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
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
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns Nothing unless a value was read or assigned; check SystemModstampSpecified
            ' to tell absent from nil.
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
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this Set, value names the setter's implicit parameter, which hides the Value
            ' property because VB names ignore case; Me.Value would be needed to refer to the
            ' property.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AuthSession
    Inherits sObject
    
    ''' <summary>
    ''' AuthSession has no creator or modifier User pair; its one link to a user is the Users object
    ''' with the separate UsersId string, and its only numeric member is NumSecondsValid.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private loginTypeField As String
    
    ''' <summary>
    ''' Nullable Integer with its own flag; a count such as 7200 is stored and written as is, and no
    ''' range check applies, so 0 or a negative count passes through unchanged.
    ''' </summary>
    Private numSecondsValidField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Must be True for NumSecondsValid to be written; after reading, True with no value means the
    ''' element came as nil.
    ''' </summary>
    Private numSecondsValidFieldSpecified As Boolean
    
    ''' <summary>
    ''' These session strings, along with LoginType, SourceIp and UserType, take any text: no
    ''' enumeration or address parsing is applied, so whatever the XML holds is kept.
    ''' </summary>
    Private sessionSecurityLevelField As String
    
    Private sessionTypeField As String
    
    Private sourceIpField As String
    
    Private userTypeField As String
    
    ''' <summary>
    ''' Paired with usersIdField; when set, the User is written as a nested element, and when
    ''' Nothing, as a nil element.
    ''' </summary>
    Private usersField As User
    
    Private usersIdField As String
    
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
    Public Property LoginType() As String
        Get
            Return Me.loginTypeField
        End Get
        Set
            Me.loginTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NumSecondsValid() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when unset; GetValueOrDefault() gives a plain Integer, 0 in that
            ' case.
            Return Me.numSecondsValidField
        End Get
        Set
            Me.numSecondsValidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumSecondsValidSpecified() As Boolean
        Get
            Return Me.numSecondsValidFieldSpecified
        End Get
        Set
            ' The serializer sets this when the NumSecondsValid element is read; callers set it
            ' before writing.
            Me.numSecondsValidFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SessionSecurityLevel() As String
        Get
            Return Me.sessionSecurityLevelField
        End Get
        Set
            Me.sessionSecurityLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SessionType() As String
        Get
            Return Me.sessionTypeField
        End Get
        Set
            Me.sessionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SourceIp() As String
        Get
            Return Me.sourceIpField
        End Get
        Set
            Me.sourceIpField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserType() As String
        Get
            Return Me.userTypeField
        End Get
        Set
            Me.userTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Users() As User
        Get
            Return Me.usersField
        End Get
        Set
            Me.usersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UsersId() As String
        Get
            Return Me.usersIdField
        End Get
        Set
            ' Not checked against Users; the two can disagree.
            Me.usersIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class AuthProvider
    Inherits sObject
    
    ''' <summary>
    ''' AuthProvider holds endpoint URLs, client credentials, scopes and two header options; apart
    ''' from CreatedDate and the two options, every member is a String with no Specified flag.
    ''' </summary>
    Private authorizeUrlField As String
    
    Private consumerKeyField As String
    
    ''' <summary>
    ''' Kept and serialized like the other strings; when it is Nothing it is still written, as a nil
    ''' element.
    ''' </summary>
    Private consumerSecretField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' DefaultScopes is one string; this class does not split or join scope lists.
    ''' </summary>
    Private defaultScopesField As String
    
    Private developerNameField As String
    
    Private errorUrlField As String
    
    Private executionUserIdField As String
    
    Private friendlyNameField As String
    
    Private idTokenIssuerField As String
    
    ''' <summary>
    ''' Three states chosen with its flag: flag False omits the element, flag True with Nothing
    ''' writes nil, and flag True with a value writes true or false.
    ''' </summary>
    Private optionsSendAccessTokenInHeaderField As System.Nullable(Of Boolean)
    
    Private optionsSendAccessTokenInHeaderFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of the access-token option; each has its own flag, so turning both on needs four
    ''' assignments.
    ''' </summary>
    Private optionsSendClientCredentialsInHeaderField As System.Nullable(Of Boolean)
    
    Private optionsSendClientCredentialsInHeaderFieldSpecified As Boolean
    
    Private providerTypeField As String
    
    Private registrationHandlerIdField As String
    
    Private tokenUrlField As String
    
    Private userInfoUrlField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AuthorizeUrl() As String
        Get
            ' The URL properties store and return text only; nothing here checks that a value is
            ' an absolute URI.
            Return Me.authorizeUrlField
        End Get
        Set
            Me.authorizeUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ConsumerKey() As String
        Get
            Return Me.consumerKeyField
        End Get
        Set
            Me.consumerKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ConsumerSecret() As String
        Get
            Return Me.consumerSecretField
        End Get
        Set
            Me.consumerSecretField = value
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
    Public Property DefaultScopes() As String
        Get
            Return Me.defaultScopesField
        End Get
        Set
            Me.defaultScopesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ErrorUrl() As String
        Get
            Return Me.errorUrlField
        End Get
        Set
            Me.errorUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ExecutionUserId() As String
        Get
            Return Me.executionUserIdField
        End Get
        Set
            Me.executionUserIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FriendlyName() As String
        Get
            Return Me.friendlyNameField
        End Get
        Set
            Me.friendlyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IdTokenIssuer() As String
        Get
            Return Me.idTokenIssuerField
        End Get
        Set
            Me.idTokenIssuerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OptionsSendAccessTokenInHeader() As System.Nullable(Of Boolean)
        Get
            Return Me.optionsSendAccessTokenInHeaderField
        End Get
        Set
            ' Stored as given; without OptionsSendAccessTokenInHeaderSpecified set True, the value
            ' is not sent.
            Me.optionsSendAccessTokenInHeaderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsSendAccessTokenInHeaderSpecified() As Boolean
        Get
            Return Me.optionsSendAccessTokenInHeaderFieldSpecified
        End Get
        Set
            ' Serializer flag for the access-token option; it is set to True on reading when that
            ' element is present.
            Me.optionsSendAccessTokenInHeaderFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OptionsSendClientCredentialsInHeader() As System.Nullable(Of Boolean)
        Get
            Return Me.optionsSendClientCredentialsInHeaderField
        End Get
        Set
            ' Stored as given and sent only when OptionsSendClientCredentialsInHeaderSpecified is
            ' True.
            Me.optionsSendClientCredentialsInHeaderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptionsSendClientCredentialsInHeaderSpecified() As Boolean
        Get
            Return Me.optionsSendClientCredentialsInHeaderFieldSpecified
        End Get
        Set
            Me.optionsSendClientCredentialsInHeaderFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProviderType() As String
        Get
            Return Me.providerTypeField
        End Get
        Set
            Me.providerTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RegistrationHandlerId() As String
        Get
            Return Me.registrationHandlerIdField
        End Get
        Set
            Me.registrationHandlerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TokenUrl() As String
        Get
            Return Me.tokenUrlField
        End Get
        Set
            ' Any string, including Nothing, is accepted; Nothing goes out as a nil TokenUrl
            ' element.
            Me.tokenUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserInfoUrl() As String
        Get
            Return Me.userInfoUrlField
        End Get
        Set
            ' Last accessor of the file; like every setter here it stores the value with no
            ' validation.
            Me.userInfoUrlField = value
        End Set
    End Property
End Class
