' Two data classes, UserLicense and UserRole, are turned to and from XML by XmlSerializer, and
' each one extends sObject. Each field sits behind a property whose setter stores the value and
' then calls the inherited RaisePropertyChanged with the property's own name. Nullable value
' fields are paired with a Boolean XxxSpecified property. Under the XmlSerializer naming
' convention, that Boolean decides whether the element is written, and it is set to True when the
' element is read. The XmlElement Order values fix the sequence in which the elements are written
' and expected.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserLicense
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed fields such as this string have no Specified companion. Their element is
    ''' always written: it is empty with xsi:nil="true" when the value is Nothing, because of
    ''' IsNullable:=true.
    ''' </summary>
    Private licenseDefinitionKeyField As String
    
    ''' <summary>
    ''' The Nothing state of this Nullable field and the Specified flag below are independent.
    ''' Together they give three outcomes on output: omitted, nil, or a number.
    ''' </summary>
    Private monthlyLoginsEntitlementField As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The flag starts False. A value assigned through MonthlyLoginsEntitlement is therefore not
    ''' serialized until MonthlyLoginsEntitlementSpecified is also set to True.
    ''' </summary>
    Private monthlyLoginsEntitlementFieldSpecified As Boolean
    
    Private monthlyLoginsUsedField As Global.System.Nullable(Of Integer)
    
    Private monthlyLoginsUsedFieldSpecified As Boolean
    
    Private nameField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' This holds a nested query result of related records, not a scalar column. It is Nothing
    ''' unless the response carried the element.
    ''' </summary>
    Private userlicensesField As QueryResult
    
    ''' <summary>
    ''' Order 0 to 5 set this class's element sequence. A new property needs its own Order value in
    ''' the correct position, or the written XML changes shape.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property LicenseDefinitionKey() As String
        Get
            Return Me.licenseDefinitionKeyField
        End Get
        Set
            Me.licenseDefinitionKeyField = value
            Me.RaisePropertyChanged("LicenseDefinitionKey")
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting this to 5 while MonthlyLoginsEntitlementSpecified is False writes no
    ''' element. Setting it to Nothing while the flag is True writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property MonthlyLoginsEntitlement() As Global.System.Nullable(Of Integer)
        Get
            Return Me.monthlyLoginsEntitlementField
        End Get
        Set
            Me.monthlyLoginsEntitlementField = value
            Me.RaisePropertyChanged("MonthlyLoginsEntitlement")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer finds it by its name, which
    ''' must stay exactly the data property's name plus "Specified".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthlyLoginsEntitlementSpecified() As Boolean
        Get
            Return Me.monthlyLoginsEntitlementFieldSpecified
        End Get
        Set
            Me.monthlyLoginsEntitlementFieldSpecified = value
            Me.RaisePropertyChanged("MonthlyLoginsEntitlementSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not compare old and new values. Every assignment raises a change
    ''' notification, even one that repeats the current value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property MonthlyLoginsUsed() As Global.System.Nullable(Of Integer)
        Get
            Return Me.monthlyLoginsUsedField
        End Get
        Set
            Me.monthlyLoginsUsedField = value
            Me.RaisePropertyChanged("MonthlyLoginsUsed")
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization, this is True only when the MonthlyLoginsUsed element was present.
    ''' That lets callers tell a missing element from one that was present but nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthlyLoginsUsedSpecified() As Boolean
        Get
            Return Me.monthlyLoginsUsedFieldSpecified
        End Get
        Set
            Me.monthlyLoginsUsedFieldSpecified = value
            Me.RaisePropertyChanged("MonthlyLoginsUsedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The string passed to RaisePropertyChanged must match the property name exactly. Listeners
    ''' that filter by name would otherwise miss the change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    ''' A Nullable date with its own Specified flag. The same rule applies: the timestamp is sent
    ''' only when SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this flag raises its own notification, separate from the one raised by
    ''' SystemModstamp.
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
    ''' The property name is used as the XML element name, so it keeps its lowercase spelling.
    ''' Renaming it would change the element that is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property userlicenses() As QueryResult
        Get
            Return Me.userlicensesField
        End Get
        Set
            Me.userlicensesField = value
            Me.RaisePropertyChanged("userlicenses")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserRole
    Inherits sObject
    
    ''' <summary>
    ''' UserRole follows the same pattern: string fields are always emitted (nil when Nothing), and
    ''' Nullable fields are gated by a Specified flag.
    ''' </summary>
    Private caseAccessForAccountOwnerField As String
    
    Private contactAccessForAccountOwnerField As String
    
    Private developerNameField As String
    
    Private forecastUserIdField As String
    
    ''' <summary>
    ''' This holds a full nested User object, while lastModifiedByIdField holds a separate
    ''' identifier string. Setting one does not update the other.
    ''' </summary>
    Private lastModifiedByField As User
    
    ''' <summary>
    ''' This identifier is independent of LastModifiedBy. Callers that need both consistent must
    ''' assign both.
    ''' </summary>
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Like the other Specified fields, this starts False. LastModifiedDate is therefore omitted
    ''' from output until the flag is set.
    ''' </summary>
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private mayForecastManagerShareField As Global.System.Nullable(Of Boolean)
    
    Private mayForecastManagerShareFieldSpecified As Boolean
    
    Private nameField As String
    
    Private opportunityAccessForAccountOwnerField As String
    
    Private parentRoleIdField As String
    
    Private portalAccountIdField As String
    
    Private portalAccountOwnerIdField As String
    
    Private portalRoleField As String
    
    Private portalTypeField As String
    
    Private rollupDescriptionField As String
    
    Private systemModstampField As Global.System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private usersField As QueryResult
    
    ''' <summary>
    ''' Order runs from 0 to 17 across UserRole. Inserting an element means renumbering the ones
    ''' after it, so that the written sequence stays in step with the order expected when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CaseAccessForAccountOwner() As String
        Get
            Return Me.caseAccessForAccountOwnerField
        End Get
        Set
            Me.caseAccessForAccountOwnerField = value
            Me.RaisePropertyChanged("CaseAccessForAccountOwner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ContactAccessForAccountOwner() As String
        Get
            Return Me.contactAccessForAccountOwnerField
        End Get
        Set
            Me.contactAccessForAccountOwnerField = value
            Me.RaisePropertyChanged("ContactAccessForAccountOwner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ForecastUserId() As String
        Get
            Return Me.forecastUserIdField
        End Get
        Set
            Me.forecastUserIdField = value
            Me.RaisePropertyChanged("ForecastUserId")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialization writes the whole nested User here, including its own elements, under this
    ''' element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    ''' Stored as a plain string. No format or length check is made on assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' With LastModifiedDate set but this flag left False, the date is dropped from the serialized
    ''' output without any error.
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
    ''' This is a Nullable Boolean, so it has three states: Nothing, True and False. Only when
    ''' MayForecastManagerShareSpecified is True does any of these reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property MayForecastManagerShare() As Global.System.Nullable(Of Boolean)
        Get
            Return Me.mayForecastManagerShareField
        End Get
        Set
            Me.mayForecastManagerShareField = value
            Me.RaisePropertyChanged("MayForecastManagerShare")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True on reading when the element was present, even if it carried xsi:nil and the
    ''' value stayed Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MayForecastManagerShareSpecified() As Boolean
        Get
            Return Me.mayForecastManagerShareFieldSpecified
        End Get
        Set
            Me.mayForecastManagerShareFieldSpecified = value
            Me.RaisePropertyChanged("MayForecastManagerShareSpecified")
        End Set
    End Property
    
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
    Public Property OpportunityAccessForAccountOwner() As String
        Get
            Return Me.opportunityAccessForAccountOwnerField
        End Get
        Set
            Me.opportunityAccessForAccountOwnerField = value
            Me.RaisePropertyChanged("OpportunityAccessForAccountOwner")
        End Set
    End Property
    
    ''' <summary>
    ''' This holds another role's identifier as a string. The class does not resolve or check that
    ''' the referenced role exists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property ParentRoleId() As String
        Get
            Return Me.parentRoleIdField
        End Get
        Set
            Me.parentRoleIdField = value
            Me.RaisePropertyChanged("ParentRoleId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property PortalAccountId() As String
        Get
            Return Me.portalAccountIdField
        End Get
        Set
            Me.portalAccountIdField = value
            Me.RaisePropertyChanged("PortalAccountId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property PortalAccountOwnerId() As String
        Get
            Return Me.portalAccountOwnerIdField
        End Get
        Set
            Me.portalAccountOwnerIdField = value
            Me.RaisePropertyChanged("PortalAccountOwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property PortalRole() As String
        Get
            Return Me.portalRoleField
        End Get
        Set
            Me.portalRoleField = value
            Me.RaisePropertyChanged("PortalRole")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property PortalType() As String
        Get
            Return Me.portalTypeField
        End Get
        Set
            Me.portalTypeField = value
            Me.RaisePropertyChanged("PortalType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property RollupDescription() As String
        Get
            Return Me.rollupDescriptionField
        End Get
        Set
            Me.rollupDescriptionField = value
            Me.RaisePropertyChanged("RollupDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property SystemModstamp() As Global.System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' This mirrors the flag in UserLicense and controls only this class's SystemModstamp element.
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
    ''' This is the last element in the order. It carries the related user records as a QueryResult,
    ''' and it is Nothing when the response omitted them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Users() As QueryResult
        Get
            Return Me.usersField
        End Get
        Set
            Me.usersField = value
            ' The notification name "Users" is capitalised here, unlike the lowercase
            ' "userlicenses" raised in UserLicense, because each uses its own property's name.
            Me.RaisePropertyChanged("Users")
        End Set
    End Property
End Class
