
''' <summary>
''' Defines three data types that carry record fields to and from XML in the
''' urn:sobject.enterprise.soap.sforce.com namespace, each deriving from sObject and keeping one
''' private backing field per public property. XmlSerializer drives the data path: on output it
''' walks the properties in their Order values, and on input it fills them back through the same
''' setters. Each setter stores its value and then calls the inherited RaisePropertyChanged with the
''' property's own name, so listeners see every assignment, including ones made while an incoming
''' document is read. Each value-type property is paired with an XmlIgnore'd ...Specified flag that
''' decides whether its element is written at all, and callers must set that flag themselves next to
''' the value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class BusinessProcess
    Inherits sObject
    
    ''' <summary>
    ''' The related User object and the CreatedById string below are stored separately, and nothing
    ''' here keeps them in step. Assigning one leaves the other as it was, so a caller that changes
    ''' one should decide whether the other still matches.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so that an explicit nil can be held, which a plain Date could not do. Whether the
    ''' element is written at all is decided by createdDateFieldSpecified, not by this value being
    ''' Nothing.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Backs CreatedDateSpecified. It starts False, so a new instance omits CreatedDate from its
    ''' XML until a caller or the deserializer sets it to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Three outcomes are possible for IsActive on output: flag False omits the element, flag True
    ''' with Nothing writes an xsi:nil element, and flag True with True or False writes that value.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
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
    ''' A plain string with no Specified partner, like the other String fields, so it is always
    ''' written, either with text or as nil.
    ''' </summary>
    Private tableEnumOrIdField As String
    
    ''' <summary>
    ''' Order values fix the element sequence within this type, starting at 0 here. XmlSerializer
    ''' requires that if one member of a class carries Order, all serialized members do, so a new
    ''' property added here needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' Stores the value with no equality check, so assigning the same User again still
            ' raises a change notification.
            Me.createdByField = value
            ' The name passed must match the property name exactly, because it is a literal
            ' string. A rename that skips this literal would leave listeners hearing about a
            ' property that no longer exists.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true means a Nothing string is written as an empty element carrying
    ''' xsi:nil="true" rather than being left out, since strings have no Specified flag.
    ''' </summary>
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
    ''' A Nullable(Of Date) element that is sent only when CreatedDateSpecified is True. With the
    ''' flag True and this value Nothing, the element is written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Setting the date does not touch CreatedDateSpecified. Example: assigning a date on a
            ' new instance and serializing it still omits CreatedDate, because the flag stays
            ' False until set to True separately.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still finds it by the
    ''' name pattern CreatedDate plus Specified. When reading, the serializer sets it True if the
    ''' element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Changing the flag leaves the stored date as it was, so turning it off and on again
            ' resends the old value.
            Me.createdDateFieldSpecified = value
            ' Notification uses the flag's own name, separate from the CreatedDate notification,
            ' so a listener tracking both must handle two names.
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' Order 4 places IsActive after Description and before LastModifiedBy in the element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' Must be True for IsActive to appear in the output; assigning IsActive alone is not enough.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            ' Also set by the serializer when it reads an IsActive element, so after a round trip
            ' it reflects whether the input carried the field.
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' Written even when Nothing, as a nil element, unlike the flagged date and boolean fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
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
    
    ''' <summary>
    ''' Pairs with LastModifiedDate by naming convention; renaming either half breaks the pairing
    ''' and the serializer would then handle the date as if no flag existed.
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
    ''' Order 8 here, while the same Name property sits at a different Order in the other two
    ''' classes, because each class numbers its own members from 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' Written as a full date and time, since unlike the BusinessHours day fields it carries no
    ''' DataType override.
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
    
    ''' <summary>
    ''' Left False by default, so SystemModstamp is omitted on output unless a caller sets this
    ''' flag.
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
    ''' Order 11 makes this the last element of the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property TableEnumOrId() As String
        Get
            Return Me.tableEnumOrIdField
        End Get
        Set
            ' Stored as given; the class does not check the string's form or content.
            Me.tableEnumOrIdField = value
            Me.RaisePropertyChanged("TableEnumOrId")
        End Set
    End Property
End Class

''' <summary>
''' Holds a weekly schedule as seven pairs of start and end times plus the shared audit, name and
''' flag fields, each time carried as a Date whose element is written in xs:time form. Each day's
''' start and end are independent properties with their own Specified flags, so a day can be sent
''' with one end, both, or neither.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class BusinessHours
    Inherits sObject
    
    ''' <summary>
    ''' A QueryResult rather than a list, holding whatever the Cases element carries; it has no
    ''' Specified flag, so Nothing is written as nil.
    ''' </summary>
    Private casesField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each weekday has four fields: an end time, its flag, a start time and its flag. They are
    ''' declared in alphabetical order, which is why end comes before start.
    ''' </summary>
    Private fridayEndTimeField As System.Nullable(Of Date)
    
    Private fridayEndTimeFieldSpecified As Boolean
    
    Private fridayStartTimeField As System.Nullable(Of Date)
    
    Private fridayStartTimeFieldSpecified As Boolean
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDefaultField As System.Nullable(Of Boolean)
    
    Private isDefaultFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private mondayEndTimeField As System.Nullable(Of Date)
    
    Private mondayEndTimeFieldSpecified As Boolean
    
    Private mondayStartTimeField As System.Nullable(Of Date)
    
    Private mondayStartTimeFieldSpecified As Boolean
    
    Private nameField As String
    
    Private saturdayEndTimeField As System.Nullable(Of Date)
    
    Private saturdayEndTimeFieldSpecified As Boolean
    
    Private saturdayStartTimeField As System.Nullable(Of Date)
    
    Private saturdayStartTimeFieldSpecified As Boolean
    
    Private sundayEndTimeField As System.Nullable(Of Date)
    
    Private sundayEndTimeFieldSpecified As Boolean
    
    Private sundayStartTimeField As System.Nullable(Of Date)
    
    Private sundayStartTimeFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private thursdayEndTimeField As System.Nullable(Of Date)
    
    Private thursdayEndTimeFieldSpecified As Boolean
    
    Private thursdayStartTimeField As System.Nullable(Of Date)
    
    Private thursdayStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string, so the time fields in this class keep no zone of their own; nothing here
    ''' converts times using this key.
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
    
    ''' <summary>
    ''' Cases takes Order 0 in this class, which shifts CreatedBy to Order 1, unlike the other two
    ''' types where CreatedBy is first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Cases() As QueryResult
        Get
            Return Me.casesField
        End Get
        Set
            Me.casesField = value
            Me.RaisePropertyChanged("Cases")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' DataType:="time" makes XmlSerializer write only the time-of-day part of the Date as an
    ''' xs:time value. Example: a Date holding a day and 17:00 writes the 17:00 time, and the day
    ''' part is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=4)>  _
    Public Property FridayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.fridayEndTimeField
        End Get
        Set
            ' No check ties this to FridayStartTime, so an end earlier than the start is stored as
            ' given.
            Me.fridayEndTimeField = value
            Me.RaisePropertyChanged("FridayEndTime")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for FridayEndTime to be written; a day with both flags False sends no hours for
    ''' that day.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FridayEndTimeSpecified() As Boolean
        Get
            Return Me.fridayEndTimeFieldSpecified
        End Get
        Set
            Me.fridayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("FridayEndTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 follows FridayEndTime at Order 4, so on output the end time element comes before the
    ''' start time element for each day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=5)>  _
    Public Property FridayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.fridayStartTimeField
        End Get
        Set
            Me.fridayStartTimeField = value
            Me.RaisePropertyChanged("FridayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FridayStartTimeSpecified() As Boolean
        Get
            Return Me.fridayStartTimeFieldSpecified
        End Get
        Set
            ' Independent of FridayEndTimeSpecified; setting one flag does not set the other.
            Me.fridayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("FridayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same three-way output as the other flagged booleans: omitted, nil, or a value, chosen by
    ''' IsActiveSpecified and the stored value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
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
    ''' A second flagged boolean whose output follows IsDefaultSpecified in the same way as
    ''' IsActive.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDefault() As System.Nullable(Of Boolean)
        Get
            Return Me.isDefaultField
        End Get
        Set
            Me.isDefaultField = value
            Me.RaisePropertyChanged("IsDefault")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDefaultSpecified() As Boolean
        Get
            Return Me.isDefaultFieldSpecified
        End Get
        Set
            ' Raises its own change notification, separate from the one raised by IsDefault.
            Me.isDefaultFieldSpecified = value
            Me.RaisePropertyChanged("IsDefaultSpecified")
        End Set
    End Property
    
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
    ''' Order 11 places the Monday pair after LastModifiedDate, continuing the alphabetical
    ''' numbering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=11)>  _
    Public Property MondayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.mondayEndTimeField
        End Get
        Set
            Me.mondayEndTimeField = value
            Me.RaisePropertyChanged("MondayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MondayEndTimeSpecified() As Boolean
        Get
            Return Me.mondayEndTimeFieldSpecified
        End Get
        Set
            Me.mondayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("MondayEndTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries the time-only DataType like the other day fields, so the day part of the Date is not
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=12)>  _
    Public Property MondayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.mondayStartTimeField
        End Get
        Set
            Me.mondayStartTimeField = value
            Me.RaisePropertyChanged("MondayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MondayStartTimeSpecified() As Boolean
        Get
            Return Me.mondayStartTimeFieldSpecified
        End Get
        Set
            Me.mondayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("MondayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Name sits at Order 13, between the Monday and Saturday time pairs, following the
    ''' alphabetical order of element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    ''' Saturday's end time at Order 14; like the other day fields it is only sent when its
    ''' Specified flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=14)>  _
    Public Property SaturdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.saturdayEndTimeField
        End Get
        Set
            Me.saturdayEndTimeField = value
            Me.RaisePropertyChanged("SaturdayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SaturdayEndTimeSpecified() As Boolean
        Get
            Return Me.saturdayEndTimeFieldSpecified
        End Get
        Set
            ' Set by the serializer on input when the SaturdayEndTime element was present.
            Me.saturdayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("SaturdayEndTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=15)>  _
    Public Property SaturdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.saturdayStartTimeField
        End Get
        Set
            Me.saturdayStartTimeField = value
            Me.RaisePropertyChanged("SaturdayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SaturdayStartTimeSpecified() As Boolean
        Get
            Return Me.saturdayStartTimeFieldSpecified
        End Get
        Set
            Me.saturdayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("SaturdayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Sunday's pair takes Orders 16 and 17, after Saturday's at 14 and 15.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=16)>  _
    Public Property SundayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.sundayEndTimeField
        End Get
        Set
            Me.sundayEndTimeField = value
            Me.RaisePropertyChanged("SundayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SundayEndTimeSpecified() As Boolean
        Get
            Return Me.sundayEndTimeFieldSpecified
        End Get
        Set
            Me.sundayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("SundayEndTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' No check that SundayStartTime precedes SundayEndTime; both are stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=17)>  _
    Public Property SundayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.sundayStartTimeField
        End Get
        Set
            Me.sundayStartTimeField = value
            Me.RaisePropertyChanged("SundayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SundayStartTimeSpecified() As Boolean
        Get
            Return Me.sundayStartTimeFieldSpecified
        End Get
        Set
            Me.sundayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("SundayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the day fields, this Date has no DataType override and is written as a full date and
    ''' time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' Thursday's pair takes Orders 19 and 20, after SystemModstamp at 18.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=19)>  _
    Public Property ThursdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.thursdayEndTimeField
        End Get
        Set
            Me.thursdayEndTimeField = value
            Me.RaisePropertyChanged("ThursdayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThursdayEndTimeSpecified() As Boolean
        Get
            Return Me.thursdayEndTimeFieldSpecified
        End Get
        Set
            Me.thursdayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("ThursdayEndTimeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=20)>  _
    Public Property ThursdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.thursdayStartTimeField
        End Get
        Set
            Me.thursdayStartTimeField = value
            Me.RaisePropertyChanged("ThursdayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThursdayStartTimeSpecified() As Boolean
        Get
            Return Me.thursdayStartTimeFieldSpecified
        End Get
        Set
            Me.thursdayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("ThursdayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 21 between the Thursday and Tuesday pairs; written as nil when Nothing, since it has
    ''' no Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property TimeZoneSidKey() As String
        Get
            Return Me.timeZoneSidKeyField
        End Get
        Set
            Me.timeZoneSidKeyField = value
            Me.RaisePropertyChanged("TimeZoneSidKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Tuesday's end time at Order 22, following the shared alphabetical ordering of this class's
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=22)>  _
    Public Property TuesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.tuesdayEndTimeField
        End Get
        Set
            Me.tuesdayEndTimeField = value
            Me.RaisePropertyChanged("TuesdayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TuesdayEndTimeSpecified() As Boolean
        Get
            Return Me.tuesdayEndTimeFieldSpecified
        End Get
        Set
            Me.tuesdayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("TuesdayEndTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 23; any caller filling in hours must set TuesdayStartTimeSpecified as well for this to
    ''' be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=23)>  _
    Public Property TuesdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.tuesdayStartTimeField
        End Get
        Set
            Me.tuesdayStartTimeField = value
            Me.RaisePropertyChanged("TuesdayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TuesdayStartTimeSpecified() As Boolean
        Get
            Return Me.tuesdayStartTimeFieldSpecified
        End Get
        Set
            Me.tuesdayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("TuesdayStartTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Wednesday's pair takes Orders 24 and 25, the last in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=24)>  _
    Public Property WednesdayEndTime() As System.Nullable(Of Date)
        Get
            Return Me.wednesdayEndTimeField
        End Get
        Set
            Me.wednesdayEndTimeField = value
            Me.RaisePropertyChanged("WednesdayEndTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WednesdayEndTimeSpecified() As Boolean
        Get
            Return Me.wednesdayEndTimeFieldSpecified
        End Get
        Set
            Me.wednesdayEndTimeFieldSpecified = value
            Me.RaisePropertyChanged("WednesdayEndTimeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 25 makes WednesdayStartTime the final element of this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", IsNullable:=true, Order:=25)>  _
    Public Property WednesdayStartTime() As System.Nullable(Of Date)
        Get
            Return Me.wednesdayStartTimeField
        End Get
        Set
            Me.wednesdayStartTimeField = value
            Me.RaisePropertyChanged("WednesdayStartTime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WednesdayStartTimeSpecified() As Boolean
        Get
            Return Me.wednesdayStartTimeFieldSpecified
        End Get
        Set
            ' Completes the set of fourteen per-day Specified flags; each is checked on its own
            ' when the object is written.
            Me.wednesdayStartTimeFieldSpecified = value
            Me.RaisePropertyChanged("WednesdayStartTimeSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Carries a named record with a DeveloperName and a Value string alongside the audit fields, using
''' the same store-then-notify setters and flagged date and boolean fields as the other types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class BrandTemplate
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' A plain string with no Specified partner, so it is written as nil when Nothing.
    ''' </summary>
    Private developerNameField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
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
    ''' Holds the text for the Value property; stored unchanged, with no length or format checks in
    ''' this class.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' Order 0 again; this class numbers its elements independently of the other two.
    ''' </summary>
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
    ''' Order 4 between Description and IsActive.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            ' Stored without touching IsActiveSpecified, so the caller sets that flag separately
            ' to have the value sent.
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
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
    ''' Needs LastModifiedDateSpecified set True to be written.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Written as a full date and time and, like the other flagged dates, omitted unless its
    ''' Specified flag is True.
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
    ''' Order 12 is the last element here. The property name Value matches the setter's implicit
    ''' parameter apart from case, which VB treats as the same name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, value resolves to the implicit setter parameter rather than to
            ' the Value property, because the parameter is the innermost name in scope. The
            ' assignment therefore stores the incoming string and does not call the property
            ' recursively.
            Me.valueField = value
            ' The literal "Value" names the property, not the parameter, so listeners receive the
            ' property name as with every other setter.
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
End Class
