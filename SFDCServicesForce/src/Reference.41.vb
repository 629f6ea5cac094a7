' Maps two record types, an organization and an organization-wide email address, to and from XML
' elements through XmlSerializer, in the namespace named by each class's XmlType attribute. Both
' classes inherit sObject, and every property setter stores its value and then calls the inherited
' RaisePropertyChanged with the property's own name. Each value-typed member is a Nullable field
' paired with a Boolean Specified field. The serializer reads that flag before it writes the
' element, so callers must set a value and its flag together. Elements are written and read in the
' order given by each property's Order number, which counts from zero within each class.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds one organization row. Reference-typed members (String, address, User, QueryResult) carry
''' no flag because IsNullable:=true makes XmlSerializer write a Nothing reference as an empty
''' element marked xsi:nil="true" rather than leave it out. SerializableAttribute lets runtime
''' formatters copy the private fields directly, so the Specified flags survive that kind of copy
''' along with the values. DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Organization
    Inherits sObject
    
    ''' <summary>
    ''' A nested address object, written as a child element named Address with its own members
    ''' inside it. OrgWideEmailAddress uses the same element name for a plain String, so code that
    ''' handles both types must not treat them alike.
    ''' </summary>
    Private addressField As address
    
    ''' <summary>
    ''' QueryResult members carry related records nested inside this row. The serializer leaves them
    ''' Nothing when the element is absent or marked nil, so readers must check for Nothing before
    ''' using them.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private cityField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private complianceBccEmailField As String
    
    Private countryField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' The date and the flag below form one logical value: the Nullable holds the date, and
    ''' createdDateFieldSpecified decides whether the CreatedDate element is written at all. A new
    ''' instance starts with Nothing and False, so it writes no CreatedDate element until the flag
    ''' is set.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private defaultAccountAccessField As String
    
    Private defaultCalendarAccessField As String
    
    Private defaultCampaignAccessField As String
    
    Private defaultCaseAccessField As String
    
    Private defaultContactAccessField As String
    
    Private defaultLeadAccessField As String
    
    Private defaultLocaleSidKeyField As String
    
    Private defaultOpportunityAccessField As String
    
    Private defaultPricebookAccessField As String
    
    Private divisionField As String
    
    Private faxField As String
    
    ''' <summary>
    ''' Stored without any range check, so any Integer reaches the XML. Example:
    ''' FiscalYearStartMonth = 4 with the flag left False writes nothing. After
    ''' FiscalYearStartMonthSpecified = True, the serializer writes a FiscalYearStartMonth element
    ''' containing 4.
    ''' </summary>
    Private fiscalYearStartMonthField As System.Nullable(Of Integer)
    
    Private fiscalYearStartMonthFieldSpecified As Boolean
    
    Private languageLocaleKeyField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Latitude and longitude each have their own flag, and the class does not keep them in step.
    ''' Setting Latitude and LatitudeSpecified while LongitudeSpecified stays False writes a single
    ''' coordinate.
    ''' </summary>
    Private latitudeField As System.Nullable(Of Double)
    
    Private latitudeFieldSpecified As Boolean
    
    Private longitudeField As System.Nullable(Of Double)
    
    Private longitudeFieldSpecified As Boolean
    
    Private monthlyPageViewsEntitlementField As System.Nullable(Of Integer)
    
    Private monthlyPageViewsEntitlementFieldSpecified As Boolean
    
    Private monthlyPageViewsUsedField As System.Nullable(Of Integer)
    
    Private monthlyPageViewsUsedFieldSpecified As Boolean
    
    Private nameField As String
    
    Private organizationTypeField As String
    
    Private phoneField As String
    
    Private postalCodeField As String
    
    Private preferencesRequireOpportunityProductsField As System.Nullable(Of Boolean)
    
    Private preferencesRequireOpportunityProductsFieldSpecified As Boolean
    
    Private primaryContactField As String
    
    Private receivesAdminInfoEmailsField As System.Nullable(Of Boolean)
    
    Private receivesAdminInfoEmailsFieldSpecified As Boolean
    
    Private receivesInfoEmailsField As System.Nullable(Of Boolean)
    
    Private receivesInfoEmailsFieldSpecified As Boolean
    
    Private stateField As String
    
    Private streetField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private trialExpirationDateField As System.Nullable(Of Date)
    
    Private trialExpirationDateFieldSpecified As Boolean
    
    Private uiSkinField As String
    
    Private usesStartDateAsFiscalYearNameField As System.Nullable(Of Boolean)
    
    Private usesStartDateAsFiscalYearNameFieldSpecified As Boolean
    
    Private webToCaseDefaultOriginField As String
    
    ''' <summary>
    ''' Order:=0 starts this class's element sequence. XmlSerializer requires that once any member
    ''' of a class has an Order, every serialized member has one. A property added here therefore
    ''' needs a number, and the numbers fix the sequence in which elements are written and expected.
    ''' The Specified properties carry XmlIgnore, so they take no Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Address() As address
        Get
            Return Me.addressField
        End Get
        Set
            ' The value is stored first so that listeners reading the property during the
            ' notification see the new value. No equality check is made, so assigning the current
            ' value again still raises the notification. The name is a literal: renaming the
            ' property without changing the string would leave listeners matching the old name.
            Me.addressField = value
            Me.RaisePropertyChanged("Address")
        End Set
    End Property
    
    ''' <summary>
    ''' AttachedContentDocuments and CombinedAttachments share the QueryResult type but use separate
    ''' fields. Assigning one leaves the other untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("City")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ComplianceBccEmail() As String
        Get
            Return Me.complianceBccEmailField
        End Get
        Set
            Me.complianceBccEmailField = value
            Me.RaisePropertyChanged("ComplianceBccEmail")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("Country")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy holds a User object, while CreatedById at Order 7 holds a string. They are
    ''' independent fields: setting one does not update the other, and the serializer writes
    ''' whichever is set. Code that reads both cannot assume they agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' The getter returns the Nullable exactly as stored. Reading .Value when HasValue is False
    ''' throws InvalidOperationException. CreatedDateSpecified shows whether the element is sent,
    ''' not whether a date is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer matches the
    ''' member-name-plus-Specified pattern, checks the flag before writing CreatedDate, and sets it
    ''' to True when it reads that element. The setter raises its own notification, named
    ''' CreatedDateSpecified, separate from the one for CreatedDate.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property DefaultAccountAccess() As String
        Get
            Return Me.defaultAccountAccessField
        End Get
        Set
            Me.defaultAccountAccessField = value
            Me.RaisePropertyChanged("DefaultAccountAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property DefaultCalendarAccess() As String
        Get
            Return Me.defaultCalendarAccessField
        End Get
        Set
            Me.defaultCalendarAccessField = value
            Me.RaisePropertyChanged("DefaultCalendarAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property DefaultCampaignAccess() As String
        Get
            Return Me.defaultCampaignAccessField
        End Get
        Set
            Me.defaultCampaignAccessField = value
            Me.RaisePropertyChanged("DefaultCampaignAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property DefaultCaseAccess() As String
        Get
            Return Me.defaultCaseAccessField
        End Get
        Set
            Me.defaultCaseAccessField = value
            Me.RaisePropertyChanged("DefaultCaseAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property DefaultContactAccess() As String
        Get
            Return Me.defaultContactAccessField
        End Get
        Set
            Me.defaultContactAccessField = value
            Me.RaisePropertyChanged("DefaultContactAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property DefaultLeadAccess() As String
        Get
            Return Me.defaultLeadAccessField
        End Get
        Set
            Me.defaultLeadAccessField = value
            Me.RaisePropertyChanged("DefaultLeadAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property DefaultLocaleSidKey() As String
        Get
            Return Me.defaultLocaleSidKeyField
        End Get
        Set
            Me.defaultLocaleSidKeyField = value
            Me.RaisePropertyChanged("DefaultLocaleSidKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property DefaultOpportunityAccess() As String
        Get
            Return Me.defaultOpportunityAccessField
        End Get
        Set
            Me.defaultOpportunityAccessField = value
            Me.RaisePropertyChanged("DefaultOpportunityAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property DefaultPricebookAccess() As String
        Get
            Return Me.defaultPricebookAccessField
        End Get
        Set
            Me.defaultPricebookAccessField = value
            Me.RaisePropertyChanged("DefaultPricebookAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Division() As String
        Get
            Return Me.divisionField
        End Get
        Set
            Me.divisionField = value
            Me.RaisePropertyChanged("Division")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("Fax")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows Fax at Order 19. Swapping Order numbers between members changes where their elements
    ''' sit in the output and where the reader expects them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property FiscalYearStartMonth() As System.Nullable(Of Integer)
        Get
            Return Me.fiscalYearStartMonthField
        End Get
        Set
            Me.fiscalYearStartMonthField = value
            Me.RaisePropertyChanged("FiscalYearStartMonth")
        End Set
    End Property
    
    ''' <summary>
    ''' The three cases trace as follows. With value 4 and flag True, the element is written with 4.
    ''' With value Nothing and flag True, it is written as an empty element with xsi:nil="true",
    ''' because IsNullable is set. With flag False, the element is omitted whatever the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FiscalYearStartMonthSpecified() As Boolean
        Get
            Return Me.fiscalYearStartMonthFieldSpecified
        End Get
        Set
            Me.fiscalYearStartMonthFieldSpecified = value
            Me.RaisePropertyChanged("FiscalYearStartMonthSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LanguageLocaleKey() As String
        Get
            Return Me.languageLocaleKeyField
        End Get
        Set
            Me.languageLocaleKeyField = value
            Me.RaisePropertyChanged("LanguageLocaleKey")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Stored as given in Double precision. Setting a value does not turn on LatitudeSpecified, so
    ''' the coordinate is not sent until the flag is also set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Latitude() As System.Nullable(Of Double)
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("Latitude")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of LongitudeSpecified. Each coordinate is written or omitted on its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LatitudeSpecified() As Boolean
        Get
            Return Me.latitudeFieldSpecified
        End Get
        Set
            Me.latitudeFieldSpecified = value
            Me.RaisePropertyChanged("LatitudeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property Longitude() As System.Nullable(Of Double)
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("Longitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LongitudeSpecified() As Boolean
        Get
            Return Me.longitudeFieldSpecified
        End Get
        Set
            Me.longitudeFieldSpecified = value
            Me.RaisePropertyChanged("LongitudeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The entitlement and the used count are separate Integers, each with its own flag. The class
    ''' stores each as given without relating the two, so any comparison between them is the
    ''' caller's work.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property MonthlyPageViewsEntitlement() As System.Nullable(Of Integer)
        Get
            Return Me.monthlyPageViewsEntitlementField
        End Get
        Set
            Me.monthlyPageViewsEntitlementField = value
            Me.RaisePropertyChanged("MonthlyPageViewsEntitlement")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthlyPageViewsEntitlementSpecified() As Boolean
        Get
            Return Me.monthlyPageViewsEntitlementFieldSpecified
        End Get
        Set
            Me.monthlyPageViewsEntitlementFieldSpecified = value
            Me.RaisePropertyChanged("MonthlyPageViewsEntitlementSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows MonthlyPageViewsEntitlement at Order 28. Sending only one of the pair requires
    ''' setting just that member's flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property MonthlyPageViewsUsed() As System.Nullable(Of Integer)
        Get
            Return Me.monthlyPageViewsUsedField
        End Get
        Set
            Me.monthlyPageViewsUsedField = value
            Me.RaisePropertyChanged("MonthlyPageViewsUsed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthlyPageViewsUsedSpecified() As Boolean
        Get
            Return Me.monthlyPageViewsUsedFieldSpecified
        End Get
        Set
            Me.monthlyPageViewsUsedFieldSpecified = value
            Me.RaisePropertyChanged("MonthlyPageViewsUsedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain String element. Nothing is written as nil rather than omitted, so the receiver gets
    ''' an explicit empty Name element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property OrganizationType() As String
        Get
            Return Me.organizationTypeField
        End Get
        Set
            Me.organizationTypeField = value
            Me.RaisePropertyChanged("OrganizationType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("Phone")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
            Me.RaisePropertyChanged("PostalCode")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nullable(Of Boolean) has three states: True, False and Nothing. With the flag False, none
    ''' of them is sent. Sending False and sending nothing are therefore different messages, and a
    ''' caller who sets False must also set PreferencesRequireOpportunityProductsSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property PreferencesRequireOpportunityProducts() As System.Nullable(Of Boolean)
        Get
            Return Me.preferencesRequireOpportunityProductsField
        End Get
        Set
            Me.preferencesRequireOpportunityProductsField = value
            Me.RaisePropertyChanged("PreferencesRequireOpportunityProducts")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreferencesRequireOpportunityProductsSpecified() As Boolean
        Get
            Return Me.preferencesRequireOpportunityProductsFieldSpecified
        End Get
        Set
            Me.preferencesRequireOpportunityProductsFieldSpecified = value
            Me.RaisePropertyChanged("PreferencesRequireOpportunityProductsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property PrimaryContact() As String
        Get
            Return Me.primaryContactField
        End Get
        Set
            Me.primaryContactField = value
            Me.RaisePropertyChanged("PrimaryContact")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same three-state pattern as the preference above. ReceivesAdminInfoEmails and
    ''' ReceivesInfoEmails keep separate values and flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property ReceivesAdminInfoEmails() As System.Nullable(Of Boolean)
        Get
            Return Me.receivesAdminInfoEmailsField
        End Get
        Set
            Me.receivesAdminInfoEmailsField = value
            Me.RaisePropertyChanged("ReceivesAdminInfoEmails")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceivesAdminInfoEmailsSpecified() As Boolean
        Get
            Return Me.receivesAdminInfoEmailsFieldSpecified
        End Get
        Set
            Me.receivesAdminInfoEmailsFieldSpecified = value
            Me.RaisePropertyChanged("ReceivesAdminInfoEmailsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property ReceivesInfoEmails() As System.Nullable(Of Boolean)
        Get
            Return Me.receivesInfoEmailsField
        End Get
        Set
            Me.receivesInfoEmailsField = value
            Me.RaisePropertyChanged("ReceivesInfoEmails")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceivesInfoEmailsSpecified() As Boolean
        Get
            Return Me.receivesInfoEmailsFieldSpecified
        End Get
        Set
            Me.receivesInfoEmailsFieldSpecified = value
            Me.RaisePropertyChanged("ReceivesInfoEmailsSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property Street() As String
        Get
            Return Me.streetField
        End Get
        Set
            Me.streetField = value
            Me.RaisePropertyChanged("Street")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp and LastModifiedDate are separate dates with separate flags. Setting one does
    ''' not touch the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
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
    ''' Order 40. As with the other dates, a value set without TrialExpirationDateSpecified is
    ''' dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property TrialExpirationDate() As System.Nullable(Of Date)
        Get
            Return Me.trialExpirationDateField
        End Get
        Set
            Me.trialExpirationDateField = value
            Me.RaisePropertyChanged("TrialExpirationDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TrialExpirationDateSpecified() As Boolean
        Get
            Return Me.trialExpirationDateFieldSpecified
        End Get
        Set
            Me.trialExpirationDateFieldSpecified = value
            Me.RaisePropertyChanged("TrialExpirationDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property UiSkin() As String
        Get
            Return Me.uiSkinField
        End Get
        Set
            Me.uiSkinField = value
            Me.RaisePropertyChanged("UiSkin")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property UsesStartDateAsFiscalYearName() As System.Nullable(Of Boolean)
        Get
            Return Me.usesStartDateAsFiscalYearNameField
        End Get
        Set
            Me.usesStartDateAsFiscalYearNameField = value
            Me.RaisePropertyChanged("UsesStartDateAsFiscalYearName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsesStartDateAsFiscalYearNameSpecified() As Boolean
        Get
            Return Me.usesStartDateAsFiscalYearNameFieldSpecified
        End Get
        Set
            Me.usesStartDateAsFiscalYearNameFieldSpecified = value
            Me.RaisePropertyChanged("UsesStartDateAsFiscalYearNameSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 43 is the last number in this class, so a property appended after it takes Order 44 to
    ''' keep the sequence consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property WebToCaseDefaultOrigin() As String
        Get
            Return Me.webToCaseDefaultOriginField
        End Get
        Set
            Me.webToCaseDefaultOriginField = value
            Me.RaisePropertyChanged("WebToCaseDefaultOrigin")
        End Set
    End Property
End Class

''' <summary>
''' Follows the same field, flag and notification pattern as Organization. Its Order sequence
''' restarts at 0 and is independent of Organization's numbers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OrgWideEmailAddress
    Inherits sObject
    
    ''' <summary>
    ''' Here Address is a String holding the address text, not the nested address object used by
    ''' Organization, though both write an element named Address.
    ''' </summary>
    Private addressField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private displayNameField As String
    
    ''' <summary>
    ''' Paired with isAllowAllProfilesFieldSpecified. The Nullable keeps True, False or Nothing, and
    ''' the flag decides whether the element is written at all.
    ''' </summary>
    Private isAllowAllProfilesField As System.Nullable(Of Boolean)
    
    Private isAllowAllProfilesFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 opens this class's sequence, so the Address element is written first among the
    ''' members declared here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
            Me.RaisePropertyChanged("Address")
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
    
    ''' <summary>
    ''' Returns the stored Nullable unchanged. Setting it leaves CreatedDateSpecified as it was, so
    ''' the date is not sent until that flag is set to True.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlSerializer sets this flag to True when it reads a CreatedDate element, so after a read
    ''' the flag shows whether the element was present.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
            Me.RaisePropertyChanged("DisplayName")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: IsAllowAllProfiles = False with IsAllowAllProfilesSpecified = True writes an
    ''' element containing false. With the flag left False, no element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsAllowAllProfiles() As System.Nullable(Of Boolean)
        Get
            Return Me.isAllowAllProfilesField
        End Get
        Set
            Me.isAllowAllProfilesField = value
            Me.RaisePropertyChanged("IsAllowAllProfiles")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag raises IsAllowAllProfilesSpecified as a separate notification from
    ''' IsAllowAllProfiles. A caller that sets both properties fires two notifications.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsAllowAllProfilesSpecified() As Boolean
        Get
            Return Me.isAllowAllProfilesFieldSpecified
        End Get
        Set
            Me.isAllowAllProfilesFieldSpecified = value
            Me.RaisePropertyChanged("IsAllowAllProfilesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy holds a User object and LastModifiedById at Order 7 holds a string. Neither
    ''' setter updates the other.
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
    
    ''' <summary>
    ''' Order 9 is the last number in this class's sequence, so a new serialized member would take
    ''' Order 10.
    ''' </summary>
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
    
    ''' <summary>
    ''' Controls whether SystemModstamp is written, in the same way as the other Specified flags. A
    ''' new instance starts False, so the element is omitted by default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Stores the flag and then raises SystemModstampSpecified, even when the assigned
            ' value equals the current one.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
