' Models one holiday record as a serializable data object, covering a single or all-day date,
' optional start and end times held as Integer counts, and a set of recurrence settings. Every
' property is a plain accessor over its backing field, with no validation and no link between
' related members. Combinations such as IsRecurrence False with recurrence fields filled are
' therefore stored and sent as given. Each Nullable value member has an XmlIgnore'd Specified
' partner that controls whether the serializer writes it, while string and User members are
' written as xsi:nil when Nothing. Three date members use the xs:date type and drop the time of
' day.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
<System.SerializableAttribute()>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Holiday
    Inherits sObject
    
    ''' <summary>
    ''' Holds a date-only value. It is written through the date data type on ActivityDate, so any
    ''' time part assigned here is not sent.
    ''' </summary>
    Private activityDateField As System.Nullable(Of Date)
    
    Private activityDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The expanded creator record is kept next to createdByIdField, and the two are set
    ''' separately.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' An Integer count named in minutes, with no range or ordering check against
    ''' startTimeInMinutesField. Any Integer, including a negative one, is stored and sent.
    ''' </summary>
    Private endTimeInMinutesField As System.Nullable(Of Integer)
    
    Private endTimeInMinutesFieldSpecified As Boolean
    
    ''' <summary>
    ''' When True, the time fields may still hold values, because nothing here clears them.
    ''' </summary>
    Private isAllDayField As System.Nullable(Of Boolean)
    
    Private isAllDayFieldSpecified As Boolean
    
    Private isRecurrenceField As System.Nullable(Of Boolean)
    
    Private isRecurrenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' The last editor record is independent of lastModifiedByIdField, just as createdByField is of
    ''' createdByIdField.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sent as xsi:nil when Nothing, while empty text is sent as an empty element, so the two are
    ''' not the same on the wire.
    ''' </summary>
    Private nameField As String
    
    Private recurrenceDayOfMonthField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfMonthFieldSpecified As Boolean
    
    ''' <summary>
    ''' The mask value is stored as a single Integer, and this class neither builds nor reads its
    ''' individual bits.
    ''' </summary>
    Private recurrenceDayOfWeekMaskField As System.Nullable(Of Integer)
    
    Private recurrenceDayOfWeekMaskFieldSpecified As Boolean
    
    Private recurrenceEndDateOnlyField As System.Nullable(Of Date)
    
    Private recurrenceEndDateOnlyFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string with no Specified partner. Unlike the Integer recurrence members, it goes out
    ''' as xsi:nil when Nothing rather than being omitted.
    ''' </summary>
    Private recurrenceInstanceField As String
    
    Private recurrenceIntervalField As System.Nullable(Of Integer)
    
    Private recurrenceIntervalFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as a String while the day-of-month member is an Integer, so month text passes through
    ''' unchecked and unconverted.
    ''' </summary>
    Private recurrenceMonthOfYearField As String
    
    Private recurrenceStartDateField As System.Nullable(Of Date)
    
    Private recurrenceStartDateFieldSpecified As Boolean
    
    Private recurrenceTypeField As String
    
    Private startTimeInMinutesField As System.Nullable(Of Integer)
    
    Private startTimeInMinutesFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' The date data type makes the serializer write only the day part, so a value carrying a time
    ''' of 10:30 is sent with that time dropped. ActivityDateSpecified must be True for it to be
    ''' written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property ActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.activityDateField
        End Get
        Set
            Me.activityDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for ActivityDate. False keeps the element out of the request, and the
    ''' serializer sets it True when a response contains the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivityDateSpecified() As Boolean
        Get
            Return Me.activityDateFieldSpecified
        End Get
        Set
            Me.activityDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a full datetime, unlike ActivityDate, so the time of day is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value of 0 is still sent when EndTimeInMinutesSpecified is True. To send nothing, leave
    ''' the flag False rather than relying on zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EndTimeInMinutes() As System.Nullable(Of Integer)
        Get
            Return Me.endTimeInMinutesField
        End Get
        Set
            Me.endTimeInMinutesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeInMinutesSpecified() As Boolean
        Get
            Return Me.endTimeInMinutesFieldSpecified
        End Get
        Set
            Me.endTimeInMinutesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing with IsAllDaySpecified True is written as an xsi:nil element, which differs from
    ''' leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsAllDay() As System.Nullable(Of Boolean)
        Get
            Return Me.isAllDayField
        End Get
        Set
            Me.isAllDayField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAllDaySpecified() As Boolean
        Get
            Return Me.isAllDayFieldSpecified
        End Get
        Set
            Me.isAllDayFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls nothing by itself: setting it does not switch the recurrence properties on or off
    ''' in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsRecurrence() As System.Nullable(Of Boolean)
        Get
            Return Me.isRecurrenceField
        End Get
        Set
            Me.isRecurrenceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsRecurrenceSpecified() As Boolean
        Get
            Return Me.isRecurrenceFieldSpecified
        End Get
        Set
            Me.isRecurrenceFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for LastModifiedDate to be written. After deserialization, it tells whether the
    ''' server returned the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Accepts any Integer as the day number, and no check keeps it within the days of a month.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceDayOfMonth() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceDayOfMonthField
        End Get
        Set
            Me.recurrenceDayOfMonthField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every Specified flag in this class, it is independent of the value, so assigning
    ''' RecurrenceDayOfMonth does not set it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceDayOfMonthSpecified() As Boolean
        Get
            Return Me.recurrenceDayOfMonthFieldSpecified
        End Get
        Set
            Me.recurrenceDayOfMonthFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceDayOfWeekMask() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceDayOfWeekMaskField
        End Get
        Set
            Me.recurrenceDayOfWeekMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceDayOfWeekMaskSpecified() As Boolean
        Get
            Return Me.recurrenceDayOfWeekMaskFieldSpecified
        End Get
        Set
            Me.recurrenceDayOfWeekMaskFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also uses the xs:date type, so only the day is sent, and no check keeps it after
    ''' RecurrenceStartDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property RecurrenceEndDateOnly() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceEndDateOnlyField
        End Get
        Set
            Me.recurrenceEndDateOnlyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion for RecurrenceEndDateOnly. Left False, the end date is omitted even if set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceEndDateOnlySpecified() As Boolean
        Get
            Return Me.recurrenceEndDateOnlyFieldSpecified
        End Get
        Set
            Me.recurrenceEndDateOnlyFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceInstance() As String
        Get
            Return Me.recurrenceInstanceField
        End Get
        Set
            Me.recurrenceInstanceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer accepted without checks, so zero or negative values are stored and sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceInterval() As System.Nullable(Of Integer)
        Get
            Return Me.recurrenceIntervalField
        End Get
        Set
            Me.recurrenceIntervalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceIntervalSpecified() As Boolean
        Get
            Return Me.recurrenceIntervalFieldSpecified
        End Get
        Set
            Me.recurrenceIntervalFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceMonthOfYear() As String
        Get
            Return Me.recurrenceMonthOfYearField
        End Get
        Set
            Me.recurrenceMonthOfYearField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only like ActivityDate, with its own Specified flag that must be True for the start
    ''' date to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property RecurrenceStartDate() As System.Nullable(Of Date)
        Get
            Return Me.recurrenceStartDateField
        End Get
        Set
            Me.recurrenceStartDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecurrenceStartDateSpecified() As Boolean
        Get
            Return Me.recurrenceStartDateFieldSpecified
        End Get
        Set
            Me.recurrenceStartDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the recurrence kind as free text, and the class does not check that the other
    ''' recurrence members fit the chosen type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RecurrenceType() As String
        Get
            Return Me.recurrenceTypeField
        End Get
        Set
            Me.recurrenceTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with EndTimeInMinutes but never compared to it, so a start after the end is stored
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartTimeInMinutes() As System.Nullable(Of Integer)
        Get
            Return Me.startTimeInMinutesField
        End Get
        Set
            Me.startTimeInMinutesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' StartTimeInMinutes is only written when this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeInMinutesSpecified() As Boolean
        Get
            Return Me.startTimeInMinutesFieldSpecified
        End Get
        Set
            Me.startTimeInMinutesFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set True after a read only if the response included SystemModstamp. When building a request,
    ''' it stays False unless a caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class
