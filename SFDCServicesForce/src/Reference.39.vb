' Defines XML-serializable data classes for five record types exchanged with the Salesforce
' enterprise SOAP API: permission set assignments, periods, fiscal year settings, partner roles
' and partners. Each class derives from sObject. Every public property is a plain get/set over a
' private backing field, and every setter then calls the inherited RaisePropertyChanged with the
' property's name. XmlSerializer drives the data path: XmlElement Order fixes the element
' sequence, IsNullable lets a null value go out as a nil element, and each XmlIgnore'd
' ...Specified flag decides whether its matching value-type element is written or was read. A
' related-object property and its Id string are stored separately, and no setter keeps the two in
' step.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

'''<remarks/>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class PermissionSetAssignment
    Inherits sObject
    
    ''' <summary>
    ''' Holds the nested User record for the assignment. It is independent of assigneeIdField:
    ''' assigning one never touches the other, so a caller changing the assignee must set whichever
    ''' one the request needs, or both.
    ''' </summary>
    Private assigneeField As User
    
    ''' <summary>
    ''' Plain Id string with no Specified partner. Because its element is IsNullable, a Nothing
    ''' value is written as a nil element rather than left out.
    ''' </summary>
    Private assigneeIdField As String
    
    ''' <summary>
    ''' Nested PermissionSet record, kept apart from permissionSetIdField in the same way that
    ''' Assignee is kept apart from AssigneeId.
    ''' </summary>
    Private permissionSetField As PermissionSet
    
    Private permissionSetIdField As String
    
    ''' <summary>
    ''' Nullable, so "no value" is kept distinct from Date.MinValue. Whether the element is emitted
    ''' at all depends on the flag below, not on this field.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer finds this flag through the XxxSpecified naming convention. Its default of
    ''' False means a new object leaves SystemModstamp out of outgoing XML until a caller sets the
    ''' flag to True.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Assignee() As User
        Get
            ' Returns the field as stored. The getter does no lazy loading or lookup, so it
            ' returns Nothing unless a caller or the deserializer has assigned it.
            Return Me.assigneeField
        End Get
        Set
            ' The field is written before the notification, so a handler that reads Assignee in
            ' response already sees the new value.
            Me.assigneeField = value
            ' There is no equality check, so assigning the value the property already holds still
            ' raises a change notification.
            Me.RaisePropertyChanged("Assignee")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AssigneeId() As String
        Get
            Return Me.assigneeIdField
        End Get
        Set
            Me.assigneeIdField = value
            ' Listeners match on this string, so it has to stay equal to the property name if the
            ' property is ever renamed.
            Me.RaisePropertyChanged("AssigneeId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property PermissionSet() As PermissionSet
        Get
            Return Me.permissionSetField
        End Get
        Set
            ' The property and its type share the name PermissionSet. Inside this class, the bare
            ' name in the declaration resolves as the type.
            Me.permissionSetField = value
            Me.RaisePropertyChanged("PermissionSet")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property PermissionSetId() As String
        Get
            Return Me.permissionSetIdField
        End Get
        Set
            Me.permissionSetIdField = value
            Me.RaisePropertyChanged("PermissionSetId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns Nothing both when the element was absent and when it arrived as nil.
            ' SystemModstampSpecified tells these cases apart after deserialization.
            Return Me.systemModstampField
        End Get
        Set
            ' This setter does not set SystemModstampSpecified. For example, after assigning a
            ' value while the flag is still False, the element is omitted from the request XML.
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
            ' When XmlSerializer reads a SystemModstamp element, it sets this flag to True through
            ' this setter, so deserializing also raises a "SystemModstampSpecified" notification.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class Period
    Inherits sObject
    
    ''' <summary>
    ''' EndDate is marked DataType date, so only the calendar day is written. Any time of day stored
    ''' here is lost in the XML round trip.
    ''' </summary>
    Private endDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Gates EndDate's element the same way the other Specified flags do: False means omitted, True
    ''' means written, or written as nil if EndDate is Nothing.
    ''' </summary>
    Private endDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested settings record, unrelated in code to fiscalYearSettingsIdField. Either one may be
    ''' populated without the other.
    ''' </summary>
    Private fiscalYearSettingsField As FiscalYearSettings
    
    Private fiscalYearSettingsIdField As String
    
    ''' <summary>
    ''' Nullable Boolean gives three states: True, False and Nothing, where Nothing is emitted as
    ''' nil when the flag below is True.
    ''' </summary>
    Private isForecastPeriodField As System.Nullable(Of Boolean)
    
    Private isForecastPeriodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer maps to an xs:int element. Nothing plus a True NumberSpecified produces a nil
    ''' element, and a False flag drops the element entirely.
    ''' </summary>
    Private numberField As System.Nullable(Of Integer)
    
    Private numberFieldSpecified As Boolean
    
    ''' <summary>
    ''' The label strings have no Specified flag. A Nothing value is still written, as a nil
    ''' element, because IsNullable is True.
    ''' </summary>
    Private periodLabelField As String
    
    Private quarterLabelField As String
    
    Private startDateField As System.Nullable(Of Date)
    
    Private startDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike StartDate and EndDate, this has no DataType override, so it carries a full date and
    ''' time.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs the [Type] property. The brackets only escape the Visual Basic keyword, so the element
    ''' name is Type.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=0)>  _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            Return Me.endDateField
        End Get
        Set
            ' Setting EndDate leaves EndDateSpecified unchanged, so a caller sending a value must
            ' also set that flag to True.
            Me.endDateField = value
            Me.RaisePropertyChanged("EndDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateSpecified() As Boolean
        Get
            Return Me.endDateFieldSpecified
        End Get
        Set
            ' Marked XmlIgnore, so the flag itself never appears in the XML. It only controls
            ' whether the EndDate element does.
            Me.endDateFieldSpecified = value
            Me.RaisePropertyChanged("EndDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property FiscalYearSettings() As FiscalYearSettings
        Get
            Return Me.fiscalYearSettingsField
        End Get
        Set
            ' Replaces the reference held in the field. FiscalYearSettingsId keeps its previous
            ' value.
            Me.fiscalYearSettingsField = value
            Me.RaisePropertyChanged("FiscalYearSettings")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property FiscalYearSettingsId() As String
        Get
            Return Me.fiscalYearSettingsIdField
        End Get
        Set
            Me.fiscalYearSettingsIdField = value
            Me.RaisePropertyChanged("FiscalYearSettingsId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsForecastPeriod() As System.Nullable(Of Boolean)
        Get
            Return Me.isForecastPeriodField
        End Get
        Set
            ' Assigning Nothing here while IsForecastPeriodSpecified is True sends an explicit
            ' nil, not an absent element.
            Me.isForecastPeriodField = value
            Me.RaisePropertyChanged("IsForecastPeriod")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsForecastPeriodSpecified() As Boolean
        Get
            Return Me.isForecastPeriodFieldSpecified
        End Get
        Set
            ' On deserialization this becomes True only if an IsForecastPeriod element was
            ' present. If it stays False, IsForecastPeriod remains Nothing.
            Me.isForecastPeriodFieldSpecified = value
            Me.RaisePropertyChanged("IsForecastPeriodSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Number() As System.Nullable(Of Integer)
        Get
            Return Me.numberField
        End Get
        Set
            ' Stores the value as given. No range check is made here.
            Me.numberField = value
            Me.RaisePropertyChanged("Number")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberSpecified() As Boolean
        Get
            Return Me.numberFieldSpecified
        End Get
        Set
            Me.numberFieldSpecified = value
            Me.RaisePropertyChanged("NumberSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property PeriodLabel() As String
        Get
            Return Me.periodLabelField
        End Get
        Set
            ' No trimming or validation is applied; the string is serialized exactly as stored.
            Me.periodLabelField = value
            Me.RaisePropertyChanged("PeriodLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property QuarterLabel() As String
        Get
            Return Me.quarterLabelField
        End Get
        Set
            Me.quarterLabelField = value
            Me.RaisePropertyChanged("QuarterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=7)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            ' Same date-only rule as EndDate. The Order value of 7 puts this element after
            ' QuarterLabel and before SystemModstamp.
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateSpecified() As Boolean
        Get
            Return Me.startDateFieldSpecified
        End Get
        Set
            ' Must be True for StartDate to appear in outgoing XML, whatever StartDate holds.
            Me.startDateFieldSpecified = value
            Me.RaisePropertyChanged("StartDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' The Order of 8 is relative to this class's own elements. XmlSerializer writes the
            ' inherited sObject elements before these.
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property [Type]() As String
        Get
            ' Returns the raw string. No set of allowed values is enforced in this class.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' The notification name is "Type" without brackets, matching the property's name as
            ' reflection and data binding see it.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FiscalYearSettings
    Inherits sObject
    
    ''' <summary>
    ''' Description is a plain string, first in this class's element order at Order 0.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Date-only element like Period's dates. The flag on the next field controls whether it is
    ''' sent.
    ''' </summary>
    Private endDateField As System.Nullable(Of Date)
    
    Private endDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three-state flag paired with isStandardYearFieldSpecified. Nothing and False are serialized
    ''' differently when the flag is True.
    ''' </summary>
    Private isStandardYearField As System.Nullable(Of Boolean)
    
    Private isStandardYearFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Only an Id string is kept here. The class has no matching nested Period property.
    ''' </summary>
    Private periodIdField As String
    
    Private periodLabelSchemeField As String
    
    Private periodPrefixField As String
    
    ''' <summary>
    ''' Holds a QueryResult object rather than an array of Period. Its content is produced and read
    ''' by the QueryResult type.
    ''' </summary>
    Private periodsField As QueryResult
    
    Private quarterLabelSchemeField As String
    
    Private quarterPrefixField As String
    
    Private startDateField As System.Nullable(Of Date)
    
    Private startDateFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private weekLabelSchemeField As String
    
    ''' <summary>
    ''' Nullable Integer with a Specified pair. This class does not define which numbers are
    ''' meaningful.
    ''' </summary>
    Private weekStartDayField As System.Nullable(Of Integer)
    
    Private weekStartDayFieldSpecified As Boolean
    
    ''' <summary>
    ''' Year type is free text here. Nothing enforces consistency with IsStandardYear.
    ''' </summary>
    Private yearTypeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=1)>  _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored date. Any time component set through the setter is still present
            ' until a serialize and deserialize round trip drops it.
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("EndDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateSpecified() As Boolean
        Get
            Return Me.endDateFieldSpecified
        End Get
        Set
            ' Setting this to True while EndDate is Nothing makes XmlSerializer emit a nil EndDate
            ' element.
            Me.endDateFieldSpecified = value
            Me.RaisePropertyChanged("EndDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property IsStandardYear() As System.Nullable(Of Boolean)
        Get
            Return Me.isStandardYearField
        End Get
        Set
            ' Raises only "IsStandardYear". Listeners that care whether the value will be sent
            ' must also watch IsStandardYearSpecified.
            Me.isStandardYearField = value
            Me.RaisePropertyChanged("IsStandardYear")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsStandardYearSpecified() As Boolean
        Get
            Return Me.isStandardYearFieldSpecified
        End Get
        Set
            ' Default False, so a fresh FiscalYearSettings omits IsStandardYear even after a value
            ' is assigned, until this is set.
            Me.isStandardYearFieldSpecified = value
            Me.RaisePropertyChanged("IsStandardYearSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Name, like the other strings here, is sent as nil when Nothing, because its element
            ' is IsNullable.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property PeriodId() As String
        Get
            Return Me.periodIdField
        End Get
        Set
            Me.periodIdField = value
            Me.RaisePropertyChanged("PeriodId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property PeriodLabelScheme() As String
        Get
            Return Me.periodLabelSchemeField
        End Get
        Set
            Me.periodLabelSchemeField = value
            Me.RaisePropertyChanged("PeriodLabelScheme")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property PeriodPrefix() As String
        Get
            Return Me.periodPrefixField
        End Get
        Set
            Me.periodPrefixField = value
            Me.RaisePropertyChanged("PeriodPrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Periods() As QueryResult
        Get
            ' The getter hands back the QueryResult reference held in the field.
            Return Me.periodsField
        End Get
        Set
            ' Replacing Periods raises a notification for Periods only, not for any change inside
            ' the QueryResult object.
            Me.periodsField = value
            Me.RaisePropertyChanged("Periods")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property QuarterLabelScheme() As String
        Get
            Return Me.quarterLabelSchemeField
        End Get
        Set
            Me.quarterLabelSchemeField = value
            Me.RaisePropertyChanged("QuarterLabelScheme")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property QuarterPrefix() As String
        Get
            Return Me.quarterPrefixField
        End Get
        Set
            Me.quarterPrefixField = value
            Me.RaisePropertyChanged("QuarterPrefix")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=10)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            ' Changing StartDate does not adjust EndDate. Any ordering between the two dates is
            ' left to the caller or the service.
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateSpecified() As Boolean
        Get
            Return Me.startDateFieldSpecified
        End Get
        Set
            ' Paired with StartDate at Order 10. A False value means StartDate is skipped when
            ' serializing.
            Me.startDateFieldSpecified = value
            Me.RaisePropertyChanged("StartDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property WeekLabelScheme() As String
        Get
            Return Me.weekLabelSchemeField
        End Get
        Set
            Me.weekLabelSchemeField = value
            Me.RaisePropertyChanged("WeekLabelScheme")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property WeekStartDay() As System.Nullable(Of Integer)
        Get
            Return Me.weekStartDayField
        End Get
        Set
            ' Any Integer is accepted. Whether the element is sent depends on
            ' WeekStartDaySpecified.
            Me.weekStartDayField = value
            Me.RaisePropertyChanged("WeekStartDay")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WeekStartDaySpecified() As Boolean
        Get
            Return Me.weekStartDayFieldSpecified
        End Get
        Set
            ' Set to True by the deserializer when a WeekStartDay element is read, which lets a
            ' caller tell "absent" apart from "nil".
            Me.weekStartDayFieldSpecified = value
            Me.RaisePropertyChanged("WeekStartDaySpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property YearType() As String
        Get
            Return Me.yearTypeField
        End Get
        Set
            ' Last element of this class at Order 14. Elements must arrive in Order sequence for
            ' XmlSerializer to read them.
            Me.yearTypeField = value
            Me.RaisePropertyChanged("YearType")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class PartnerRole
    Inherits sObject
    
    ''' <summary>
    ''' Nested creator record, stored apart from createdByIdField. The two can disagree if only one
    ''' is updated.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Full date-time value, with no DataType override. Sent only when createdDateFieldSpecified is
    ''' True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Master label string, written as nil when Nothing.
    ''' </summary>
    Private masterLabelField As String
    
    ''' <summary>
    ''' Holds the reverse role as a string, not as a PartnerRole reference.
    ''' </summary>
    Private reverseRoleField As String
    
    ''' <summary>
    ''' Integer sort position with its own Specified flag. Nothing with a True flag yields a nil
    ''' element.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)
    
    Private sortOrderFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' The nested User is stored as given. CreatedById is not derived from it.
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
            ' Does not touch CreatedDateSpecified, so the date is omitted from requests unless
            ' that flag is also set.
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
            ' The flag is read by XmlSerializer through the naming convention and never serialized
            ' itself, because of XmlIgnore.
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
            ' Same pattern as CreatedBy: the nested object and LastModifiedById are independent.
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
            ' A False value here drops LastModifiedDate from outgoing XML even when the date is
            ' set.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set
            Me.masterLabelField = value
            Me.RaisePropertyChanged("MasterLabel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property ReverseRole() As String
        Get
            Return Me.reverseRoleField
        End Get
        Set
            Me.reverseRoleField = value
            Me.RaisePropertyChanged("ReverseRole")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set
            ' No renumbering of other records happens. This only stores the value and raises
            ' "SortOrder".
            Me.sortOrderField = value
            Me.RaisePropertyChanged("SortOrder")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set
            ' True makes SortOrder appear at Order 8, after ReverseRole.
            Me.sortOrderFieldSpecified = value
            Me.RaisePropertyChanged("SortOrderSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class Partner
    Inherits sObject
    
    ''' <summary>
    ''' Account at one end of the partner link, paired with accountFromIdField. The two are set
    ''' separately.
    ''' </summary>
    Private accountFromField As Account
    
    Private accountFromIdField As String
    
    ''' <summary>
    ''' Account at the other end, independent of AccountFrom and of accountToIdField.
    ''' </summary>
    Private accountToField As Account
    
    Private accountToIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nullable Boolean with a Specified flag. It is only stored and serialized here, with no other
    ''' effect in this class.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three-state primary flag. Nothing is sent as nil only when isPrimaryFieldSpecified is True.
    ''' </summary>
    Private isPrimaryField As System.Nullable(Of Boolean)
    
    Private isPrimaryFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested Opportunity record, kept apart from opportunityIdField.
    ''' </summary>
    Private opportunityField As Opportunity
    
    Private opportunityIdField As String
    
    ''' <summary>
    ''' The reverse partner is referenced only by an Id string. The class has no nested Partner
    ''' property for it.
    ''' </summary>
    Private reversePartnerIdField As String
    
    ''' <summary>
    ''' Role is free text. Nothing here checks it against PartnerRole records.
    ''' </summary>
    Private roleField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AccountFrom() As Account
        Get
            Return Me.accountFromField
        End Get
        Set
            ' Storing AccountFrom does not set AccountFromId. Callers that need the Id in the
            ' request must assign it too.
            Me.accountFromField = value
            Me.RaisePropertyChanged("AccountFrom")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccountTo() As Account
        Get
            Return Me.accountToField
        End Get
        Set
            ' Raises "AccountTo" only. The paired AccountToId field keeps whatever it held before.
            Me.accountToField = value
            Me.RaisePropertyChanged("AccountTo")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Assigning here has no effect on serialization unless IsDeletedSpecified is True.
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsPrimary() As System.Nullable(Of Boolean)
        Get
            Return Me.isPrimaryField
        End Get
        Set
            ' A value of False is a real value. It is distinct from Nothing, which becomes nil
            ' when the flag is set.
            Me.isPrimaryField = value
            Me.RaisePropertyChanged("IsPrimary")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPrimarySpecified() As Boolean
        Get
            Return Me.isPrimaryFieldSpecified
        End Get
        Set
            ' After deserializing, True means an IsPrimary element was present, even if it was
            ' nil.
            Me.isPrimaryFieldSpecified = value
            Me.RaisePropertyChanged("IsPrimarySpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Opportunity() As Opportunity
        Get
            Return Me.opportunityField
        End Get
        Set
            ' The Opportunity reference is stored as given, with no check against OpportunityId.
            Me.opportunityField = value
            Me.RaisePropertyChanged("Opportunity")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property ReversePartnerId() As String
        Get
            Return Me.reversePartnerIdField
        End Get
        Set
            ' Stored and sent like any other Id string, as a nil element when Nothing.
            Me.reversePartnerIdField = value
            Me.RaisePropertyChanged("ReversePartnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Role() As String
        Get
            Return Me.roleField
        End Get
        Set
            ' At Order 15, this is written after ReversePartnerId and before SystemModstamp.
            Me.roleField = value
            Me.RaisePropertyChanged("Role")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' The last element of Partner. With this flag False, the output ends at Role.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
