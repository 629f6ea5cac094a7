
''' <summary>
''' Holds one account record as a property bag that XmlSerializer maps to and from elements in the
''' sobject enterprise namespace; it extends sObject, so on output this class's elements follow
''' those of the base type. Every property is a plain get/set over a private backing field. Each
''' setter stores the value and then calls the inherited RaisePropertyChanged with the property's
''' own name, so bound listeners see every assignment. Value-type members are Nullable and paired
''' with a Boolean Specified flag that is never written as an element; the flag, not the value,
''' decides whether the element appears at all. DebuggerStepThrough makes the debugger step over
''' these accessors. Related records arrive as QueryResult objects or as nested User and Account
''' instances, and nothing here keeps an Id string in step with its matching object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Account
    Inherits sObject
    
    ''' <summary>
    ''' Holds the related contact-role rows exactly as delivered. It stays Nothing until a caller or
    ''' the deserializer assigns it, and because its property is marked IsNullable, a Nothing here
    ''' is written as an element flagged xsi:nil rather than being left out.
    ''' </summary>
    Private accountContactRolesField As QueryResult
    
    Private accountPartnersFromField As QueryResult
    
    Private accountPartnersToField As QueryResult
    
    Private activityHistoriesField As QueryResult
    
    ''' <summary>
    ''' Nullable so that a nil element can be read back as Nothing instead of being forced to zero.
    ''' Whether the element is sent at all is governed separately by annualRevenueFieldSpecified,
    ''' not by whether this holds a value.
    ''' </summary>
    Private annualRevenueField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' Starts False, so a newly constructed Account leaves AnnualRevenue out of the XML until this
    ''' is set. The deserializer sets it True whenever the element is present in incoming XML,
    ''' whether or not that element is nil.
    ''' </summary>
    Private annualRevenueFieldSpecified As Boolean
    
    Private assetsField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Compound address value kept apart from the separate billing street, city, state, postal
    ''' code, country and coordinate fields below. Writing to one side never updates the other, so
    ''' callers that fill both must keep them consistent themselves.
    ''' </summary>
    Private billingAddressField As address
    
    Private billingCityField As String
    
    Private billingCountryField As String
    
    Private billingLatitudeField As System.Nullable(Of Double)
    
    Private billingLatitudeFieldSpecified As Boolean
    
    Private billingLongitudeField As System.Nullable(Of Double)
    
    Private billingLongitudeFieldSpecified As Boolean
    
    Private billingPostalCodeField As String
    
    Private billingStateField As String
    
    Private billingStreetField As String
    
    Private casesField As QueryResult
    
    Private childAccountsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private contactsField As QueryResult
    
    Private contractsField As QueryResult
    
    ''' <summary>
    ''' Nested User object for the creator. No code links it to createdByIdField, so a caller that
    ''' sets only one of the two sends values that need not agree.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private eventsField As QueryResult
    
    Private faxField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private historiesField As QueryResult
    
    Private industryField As String
    
    Private isCustomerPortalField As System.Nullable(Of Boolean)
    
    Private isCustomerPortalFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private jigsawCompanyIdField As String
    
    Private lastActivityDateField As System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has the same type as the containing class, so an Account can hold another Account, which can
    ''' hold another, and serialization walks that chain recursively. A graph that points back to an
    ''' object already being written makes XmlSerializer stop with a circular-reference error.
    ''' </summary>
    Private masterRecordField As Account
    
    Private masterRecordIdField As String
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private numberOfEmployeesField As System.Nullable(Of Integer)
    
    Private numberOfEmployeesFieldSpecified As Boolean
    
    Private openActivitiesField As QueryResult
    
    Private opportunitiesField As QueryResult
    
    Private opportunityPartnersToField As QueryResult
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Like masterRecordField, a nested Account, serialized in full wherever it is set; it is
    ''' independent of parentIdField.
    ''' </summary>
    Private parentField As Account
    
    Private parentIdField As String
    
    Private partnersFromField As QueryResult
    
    Private partnersToField As QueryResult
    
    Private phoneField As String
    
    Private photoUrlField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private sharesField As QueryResult
    
    Private shippingAddressField As address
    
    Private shippingCityField As String
    
    Private shippingCountryField As String
    
    Private shippingLatitudeField As System.Nullable(Of Double)
    
    Private shippingLatitudeFieldSpecified As Boolean
    
    Private shippingLongitudeField As System.Nullable(Of Double)
    
    Private shippingLongitudeFieldSpecified As Boolean
    
    Private shippingPostalCodeField As String
    
    Private shippingStateField As String
    
    Private shippingStreetField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private typeField As String
    
    ''' <summary>
    ''' Only a reference is held; every member of the UserRecordAccess object is serialized inside
    ''' this Account's element when it is set.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    Private websiteField As String
    
    ''' <summary>
    ''' Order values in this class run from 0 to 72 and fix the element sequence on output. Once one
    ''' element member carries an Order, XmlSerializer requires all of them to, so a new property
    ''' needs its own unique Order. With no ElementName given, each element is named after its
    ''' property. IsNullable=true makes a Nothing value appear as an element flagged xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AccountContactRoles() As QueryResult
        Get
            Return Me.accountContactRolesField
        End Get
        Set
            Me.accountContactRolesField = value
            ' Raised after the store, so a handler that reads AccountContactRoles already sees the
            ' new value. The setter does not compare old and new, so assigning the same reference
            ' again still raises the event.
            Me.RaisePropertyChanged("AccountContactRoles")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AccountPartnersFrom() As QueryResult
        Get
            Return Me.accountPartnersFromField
        End Get
        Set
            Me.accountPartnersFromField = value
            Me.RaisePropertyChanged("AccountPartnersFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property AccountPartnersTo() As QueryResult
        Get
            Return Me.accountPartnersToField
        End Get
        Set
            Me.accountPartnersToField = value
            Me.RaisePropertyChanged("AccountPartnersTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a value here does not touch AnnualRevenueSpecified. For example, after setting
    ''' AnnualRevenue to 5000 on a new Account, serializing still writes no AnnualRevenue element
    ''' because the flag is still False; set both to send the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property AnnualRevenue() As System.Nullable(Of Double)
        Get
            Return Me.annualRevenueField
        End Get
        Set
            Me.annualRevenueField = value
            Me.RaisePropertyChanged("AnnualRevenue")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean property named after an element plus Specified as that
    ''' element's presence switch. True writes AnnualRevenue, as xsi:nil if the value is Nothing;
    ''' False omits it. XmlIgnore keeps the flag itself off the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AnnualRevenueSpecified() As Boolean
        Get
            Return Me.annualRevenueFieldSpecified
        End Get
        Set
            Me.annualRevenueFieldSpecified = value
            ' The flag raises its own notification, separate from AnnualRevenue's, so a listener
            ' that watches only AnnualRevenue does not hear when the element is switched on or
            ' off.
            Me.RaisePropertyChanged("AnnualRevenueSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Assets() As QueryResult
        Get
            Return Me.assetsField
        End Get
        Set
            Me.assetsField = value
            Me.RaisePropertyChanged("Assets")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Travels as one nested element built from the address object's own members. It is emitted
    ''' regardless of what BillingCity and the other billing fields hold.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property BillingAddress() As address
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
            Me.RaisePropertyChanged("BillingAddress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property BillingCity() As String
        Get
            Return Me.billingCityField
        End Get
        Set
            Me.billingCityField = value
            Me.RaisePropertyChanged("BillingCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property BillingCountry() As String
        Get
            Return Me.billingCountryField
        End Get
        Set
            Me.billingCountryField = value
            Me.RaisePropertyChanged("BillingCountry")
        End Set
    End Property
    
    ''' <summary>
    ''' Latitude and longitude each have their own Specified flag, so one can be sent without the
    ''' other. For example, with BillingLatitudeSpecified True and BillingLongitudeSpecified False,
    ''' only the latitude element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property BillingLatitude() As System.Nullable(Of Double)
        Get
            Return Me.billingLatitudeField
        End Get
        Set
            Me.billingLatitudeField = value
            Me.RaisePropertyChanged("BillingLatitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BillingLatitudeSpecified() As Boolean
        Get
            Return Me.billingLatitudeFieldSpecified
        End Get
        Set
            Me.billingLatitudeFieldSpecified = value
            Me.RaisePropertyChanged("BillingLatitudeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property BillingLongitude() As System.Nullable(Of Double)
        Get
            Return Me.billingLongitudeField
        End Get
        Set
            Me.billingLongitudeField = value
            Me.RaisePropertyChanged("BillingLongitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BillingLongitudeSpecified() As Boolean
        Get
            Return Me.billingLongitudeFieldSpecified
        End Get
        Set
            Me.billingLongitudeFieldSpecified = value
            Me.RaisePropertyChanged("BillingLongitudeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Postal codes are held as String, so leading zeros and letters survive a round trip
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property BillingPostalCode() As String
        Get
            Return Me.billingPostalCodeField
        End Get
        Set
            Me.billingPostalCodeField = value
            Me.RaisePropertyChanged("BillingPostalCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property BillingState() As String
        Get
            Return Me.billingStateField
        End Get
        Set
            Me.billingStateField = value
            Me.RaisePropertyChanged("BillingState")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property BillingStreet() As String
        Get
            Return Me.billingStreetField
        End Get
        Set
            Me.billingStreetField = value
            Me.RaisePropertyChanged("BillingStreet")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Cases() As QueryResult
        Get
            Return Me.casesField
        End Get
        Set
            Me.casesField = value
            Me.RaisePropertyChanged("Cases")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property ChildAccounts() As QueryResult
        Get
            Return Me.childAccountsField
        End Get
        Set
            Me.childAccountsField = value
            Me.RaisePropertyChanged("ChildAccounts")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Contacts() As QueryResult
        Get
            Return Me.contactsField
        End Get
        Set
            Me.contactsField = value
            Me.RaisePropertyChanged("Contacts")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property Contracts() As QueryResult
        Get
            Return Me.contractsField
        End Get
        Set
            Me.contractsField = value
            Me.RaisePropertyChanged("Contracts")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a User here leaves CreatedById as it was. Both are serialized independently, so a
    ''' message can carry an Id and an object that disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' Mapped without a DataType, so it is written as a full xs:dateTime that includes the time of
    ''' day, unlike LastActivityDate further down.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' False by default, so a CreatedDate value assigned in code is not sent until this flag is
    ''' also set True.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("Fax")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property Industry() As String
        Get
            Return Me.industryField
        End Get
        Set
            Me.industryField = value
            Me.RaisePropertyChanged("Industry")
        End Set
    End Property
    
    ''' <summary>
    ''' Output has three states. With the flag False the element is omitted; with the flag True and
    ''' Nothing, it is written as xsi:nil; with the flag True and a Boolean, that literal is
    ''' written. Reading restores the same three states through the value and its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property IsCustomerPortal() As System.Nullable(Of Boolean)
        Get
            Return Me.isCustomerPortalField
        End Get
        Set
            Me.isCustomerPortalField = value
            Me.RaisePropertyChanged("IsCustomerPortal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsCustomerPortalSpecified() As Boolean
        Get
            Return Me.isCustomerPortalFieldSpecified
        End Get
        Set
            Me.isCustomerPortalFieldSpecified = value
            Me.RaisePropertyChanged("IsCustomerPortalSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same three-state pattern as IsCustomerPortal, governed by IsDeletedSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property JigsawCompanyId() As String
        Get
            Return Me.jigsawCompanyIdField
        End Get
        Set
            Me.jigsawCompanyIdField = value
            Me.RaisePropertyChanged("JigsawCompanyId")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar day, so any time of day set in code is dropped on
    ''' output and reads back as midnight. Incoming text that carries a time part does not fit this
    ''' type and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for LastActivityDate to be sent, even when the date is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastActivityDateSpecified() As Boolean
        Get
            Return Me.lastActivityDateFieldSpecified
        End Get
        Set
            Me.lastActivityDateFieldSpecified = value
            Me.RaisePropertyChanged("LastActivityDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a full nested Account rather than an Id. Setting it leaves MasterRecordId unchanged,
    ''' and the two are written as separate elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property MasterRecord() As Account
        Get
            Return Me.masterRecordField
        End Get
        Set
            Me.masterRecordField = value
            Me.RaisePropertyChanged("MasterRecord")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string; nothing checks its format or that it matches MasterRecord.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property MasterRecordId() As String
        Get
            Return Me.masterRecordIdField
        End Get
        Set
            Me.masterRecordIdField = value
            Me.RaisePropertyChanged("MasterRecordId")
        End Set
    End Property
    
    ''' <summary>
    ''' String properties have no Specified companion, so a Nothing name is always written, as an
    ''' element flagged xsi:nil, rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-valued, so incoming text outside the Integer range or not a whole number makes
    ''' deserialization fail instead of leaving the value Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property NumberOfEmployees() As System.Nullable(Of Integer)
        Get
            Return Me.numberOfEmployeesField
        End Get
        Set
            Me.numberOfEmployeesField = value
            Me.RaisePropertyChanged("NumberOfEmployees")
        End Set
    End Property
    
    ''' <summary>
    ''' Starts False; setting NumberOfEmployees alone is not enough to send it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfEmployeesSpecified() As Boolean
        Get
            Return Me.numberOfEmployeesFieldSpecified
        End Get
        Set
            Me.numberOfEmployeesFieldSpecified = value
            Me.RaisePropertyChanged("NumberOfEmployeesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property Opportunities() As QueryResult
        Get
            Return Me.opportunitiesField
        End Get
        Set
            Me.opportunitiesField = value
            Me.RaisePropertyChanged("Opportunities")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property OpportunityPartnersTo() As QueryResult
        Get
            Return Me.opportunityPartnersToField
        End Get
        Set
            Me.opportunityPartnersToField = value
            Me.RaisePropertyChanged("OpportunityPartnersTo")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested owner object. It is not derived from OwnerId, and changing one does not raise a
    ''' notification for the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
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
    ''' Parent and ParentId are set and notified separately. A listener that tracks one does not
    ''' hear about changes to the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property Parent() As Account
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property PartnersFrom() As QueryResult
        Get
            Return Me.partnersFromField
        End Get
        Set
            Me.partnersFromField = value
            Me.RaisePropertyChanged("PartnersFrom")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property PartnersTo() As QueryResult
        Get
            Return Me.partnersToField
        End Get
        Set
            Me.partnersToField = value
            Me.RaisePropertyChanged("PartnersTo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("Phone")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
    Public Property PhotoUrl() As String
        Get
            Return Me.photoUrlField
        End Get
        Set
            Me.photoUrlField = value
            Me.RaisePropertyChanged("PhotoUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the individual shipping fields that follow, exactly as BillingAddress is of
    ''' the billing ones.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
    Public Property ShippingAddress() As address
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
            Me.RaisePropertyChanged("ShippingAddress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property ShippingCity() As String
        Get
            Return Me.shippingCityField
        End Get
        Set
            Me.shippingCityField = value
            Me.RaisePropertyChanged("ShippingCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=62)>  _
    Public Property ShippingCountry() As String
        Get
            Return Me.shippingCountryField
        End Get
        Set
            Me.shippingCountryField = value
            Me.RaisePropertyChanged("ShippingCountry")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property ShippingLatitude() As System.Nullable(Of Double)
        Get
            Return Me.shippingLatitudeField
        End Get
        Set
            Me.shippingLatitudeField = value
            Me.RaisePropertyChanged("ShippingLatitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingLatitudeSpecified() As Boolean
        Get
            Return Me.shippingLatitudeFieldSpecified
        End Get
        Set
            Me.shippingLatitudeFieldSpecified = value
            Me.RaisePropertyChanged("ShippingLatitudeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Its Specified flag is separate from ShippingLatitudeSpecified, so both flags must be set to
    ''' send a full coordinate pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property ShippingLongitude() As System.Nullable(Of Double)
        Get
            Return Me.shippingLongitudeField
        End Get
        Set
            Me.shippingLongitudeField = value
            Me.RaisePropertyChanged("ShippingLongitude")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingLongitudeSpecified() As Boolean
        Get
            Return Me.shippingLongitudeFieldSpecified
        End Get
        Set
            Me.shippingLongitudeFieldSpecified = value
            Me.RaisePropertyChanged("ShippingLongitudeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
    Public Property ShippingPostalCode() As String
        Get
            Return Me.shippingPostalCodeField
        End Get
        Set
            Me.shippingPostalCodeField = value
            Me.RaisePropertyChanged("ShippingPostalCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
    Public Property ShippingState() As String
        Get
            Return Me.shippingStateField
        End Get
        Set
            Me.shippingStateField = value
            Me.RaisePropertyChanged("ShippingState")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property ShippingStreet() As String
        Get
            Return Me.shippingStreetField
        End Get
        Set
            Me.shippingStreetField = value
            Me.RaisePropertyChanged("ShippingStreet")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime when SystemModstampSpecified is True. Like every date here, it is
    ''' stored only as given, with no conversion between time zones.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=68)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=69)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    ''' <summary>
    ''' Despite its name, this is an ordinary String element called Type; it has no link to the
    ''' runtime type of the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=70)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=71)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries the highest Order value in the class, so it is the last element written for an
    ''' Account, after every base-type element and every other property here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=72)>  _
    Public Property Website() As String
        Get
            Return Me.websiteField
        End Get
        Set
            Me.websiteField = value
            ' As in every setter here, the event fires after the field changes and on every
            ' assignment, including one that repeats the current value.
            Me.RaisePropertyChanged("Website")
        End Set
    End Property
End Class
