' Holds one contract record as a data object that the XmlSerializer maps to and from elements in
' the enterprise sObject namespace, on top of the members inherited from sObject. Each public
' property wraps one private field: the getter returns the field as stored, and the setter assigns
' the value and then calls the inherited RaisePropertyChanged with the property's own name, with
' no validation or equality check. Every nullable value-type field (dates, coordinates, the term
' and the deleted flag) is paired with a Boolean Specified flag that the serializer reads to
' decide whether the element is written at all. Callers therefore have to set the value and its
' flag together. The Order values run from 0 to 67 in declaration order and fix the sequence of
' elements in the XML.
Option Strict On
Option Explicit On


Imports System


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Contract
    Inherits sObject
    
    ''' <summary>
    ''' Related account object, kept apart from accountIdField below; assigning one never changes
    ''' the other, so a caller that relinks the contract has to keep the object and the id string
    ''' consistent itself.
    ''' </summary>
    Private accountField As Account
    
    ''' <summary>
    ''' Id string of the related account, stored and serialized independently of accountField.
    ''' </summary>
    Private accountIdField As String
    
    ''' <summary>
    ''' Activating user as an object, paired with the separate activatedByIdField string; neither
    ''' setter touches the other field.
    ''' </summary>
    Private activatedByField As User
    
    Private activatedByIdField As String
    
    ''' <summary>
    ''' Activation timestamp; Nothing means no value is held, but whether the element is written is
    ''' decided by activatedDateFieldSpecified, not by this field.
    ''' </summary>
    Private activatedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Serializer flag for activatedDateField: while False the ActivatedDate element is left out
    ''' entirely, even if a value is held.
    ''' </summary>
    Private activatedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This and the other QueryResult fields hold child record sets returned with the contract;
    ''' each is a separate reference with no Specified flag, so Nothing is written as a nil element.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    Private approvalsField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Compound billing address object; it is stored independently of the separate billing street,
    ''' city, state, postal code and country strings, and setting one does not update the others.
    ''' </summary>
    Private billingAddressField As address
    
    Private billingCityField As String
    
    Private billingCountryField As String
    
    ''' <summary>
    ''' Billing latitude as a nullable Double with its own Specified flag, so a value of zero can be
    ''' sent and is kept apart from no value at all.
    ''' </summary>
    Private billingLatitudeField As System.Nullable(Of Double)
    
    Private billingLatitudeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Billing longitude, handled like the latitude: value and Specified flag are separate fields.
    ''' </summary>
    Private billingLongitudeField As System.Nullable(Of Double)
    
    Private billingLongitudeFieldSpecified As Boolean
    
    Private billingPostalCodeField As String
    
    Private billingStateField As String
    
    Private billingStreetField As String
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Company signer as a User object, paired with the companySignedIdField string; the two are
    ''' not synchronized.
    ''' </summary>
    Private companySignedField As User
    
    ''' <summary>
    ''' Company signing date, serialized with the xs:date type, so only the date part reaches the
    ''' XML.
    ''' </summary>
    Private companySignedDateField As System.Nullable(Of Date)
    
    Private companySignedDateFieldSpecified As Boolean
    
    Private companySignedIdField As String
    
    Private contractContactRolesField As QueryResult
    
    Private contractNumberField As String
    
    ''' <summary>
    ''' Contract term as a nullable Integer; its Specified flag below controls whether the element
    ''' is written.
    ''' </summary>
    Private contractTermField As System.Nullable(Of Integer)
    
    Private contractTermFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Customer signer as a Contact object, whereas the company signer above is a User; the id
    ''' string for it is held separately in customerSignedIdField.
    ''' </summary>
    Private customerSignedField As Contact
    
    Private customerSignedDateField As System.Nullable(Of Date)
    
    Private customerSignedDateFieldSpecified As Boolean
    
    Private customerSignedIdField As String
    
    Private customerSignedTitleField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Contract end date, serialized as xs:date together with endDateFieldSpecified.
    ''' </summary>
    Private endDateField As System.Nullable(Of Date)
    
    Private endDateFieldSpecified As Boolean
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Deleted flag as a nullable Boolean, so it can hold True, False or Nothing; the separate
    ''' Specified flag decides whether any of these is written.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastActivityDateField As System.Nullable(Of Date)
    
    Private lastActivityDateFieldSpecified As Boolean
    
    Private lastApprovedDateField As System.Nullable(Of Date)
    
    Private lastApprovedDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private openActivitiesField As QueryResult
    
    ''' <summary>
    ''' Owning user as an object, independent of ownerIdField.
    ''' </summary>
    Private ownerField As User
    
    Private ownerExpirationNoticeField As String
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Compound shipping address, independent of the separate shipping street, city, state, postal
    ''' code and country strings, like its billing counterpart.
    ''' </summary>
    Private shippingAddressField As address
    
    Private shippingCityField As String
    
    Private shippingCountryField As String
    
    ''' <summary>
    ''' Shipping latitude with its own Specified flag; the shipping and billing coordinates are four
    ''' separate value and flag pairs.
    ''' </summary>
    Private shippingLatitudeField As System.Nullable(Of Double)
    
    Private shippingLatitudeFieldSpecified As Boolean
    
    Private shippingLongitudeField As System.Nullable(Of Double)
    
    Private shippingLongitudeFieldSpecified As Boolean
    
    Private shippingPostalCodeField As String
    
    Private shippingStateField As String
    
    Private shippingStreetField As String
    
    Private specialTermsField As String
    
    ''' <summary>
    ''' Contract start date, serialized as xs:date with startDateFieldSpecified.
    ''' </summary>
    Private startDateField As System.Nullable(Of Date)
    
    Private startDateFieldSpecified As Boolean
    
    Private statusField As String
    
    Private statusCodeField As String
    
    ''' <summary>
    ''' System modification timestamp, serialized as a full dateTime and guarded by
    ''' systemModstampFieldSpecified.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    ''' <summary>
    ''' Access information for the record, held as a single UserRecordAccess object with no
    ''' Specified flag.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing reference serialize as an empty element marked xsi:nil
    ''' instead of being omitted, and Order fixes the position of this element. Because explicit
    ''' Order is used, every serialized member here carries one, and a new element has to be given
    ''' its own number in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Account() As Account
        Get
            ' Returns the stored reference itself, so changing members of the returned Account
            ' alters the object held here without any change notification from this class.
            Return Me.accountField
        End Get
        Set
            Me.accountField = value
            ' The literal passed to RaisePropertyChanged must match the property name; renaming
            ' the property without updating the string would make listeners receive a name that no
            ' longer exists.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    ''' <summary>
    ''' Id string with no Specified companion: a Nothing value is written as a nil element instead
    ''' of being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
            ' The notification is raised on every assignment, including one that stores the value
            ' already held.
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ActivatedBy() As User
        Get
            Return Me.activatedByField
        End Get
        Set
            Me.activatedByField = value
            Me.RaisePropertyChanged("ActivatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ActivatedById() As String
        Get
            Return Me.activatedByIdField
        End Get
        Set
            Me.activatedByIdField = value
            Me.RaisePropertyChanged("ActivatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' This date has no DataType setting, so it is serialized as a full dateTime including the time
    ''' of day, unlike the xs:date fields such as EndDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ActivatedDate() As System.Nullable(Of Date)
        Get
            Return Me.activatedDateField
        End Get
        Set
            ' Assigning a value here leaves ActivatedDateSpecified unchanged; for example, setting
            ' ActivatedDate to a date while the flag is still False produces XML with no
            ' ActivatedDate element.
            Me.activatedDateField = value
            Me.RaisePropertyChanged("ActivatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer reads it only to decide
    ''' whether ActivatedDate is written, and on reading it sets the flag to True when the element
    ''' is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActivatedDateSpecified() As Boolean
        Get
            Return Me.activatedDateFieldSpecified
        End Get
        Set
            ' The flag change raises its own notification under the Specified name, separate from
            ' the one raised for the date itself.
            Me.activatedDateFieldSpecified = value
            Me.RaisePropertyChanged("ActivatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Child record set; Nothing is written as a nil element, and the property carries no Specified
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Approvals() As QueryResult
        Get
            Return Me.approvalsField
        End Get
        Set
            Me.approvalsField = value
            Me.RaisePropertyChanged("Approvals")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Address object setter; replacing it raises only BillingAddress, not notifications for the
    ''' individual billing string properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property BillingAddress() As address
        Get
            Return Me.billingAddressField
        End Get
        Set
            Me.billingAddressField = value
            Me.RaisePropertyChanged("BillingAddress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property BillingCity() As String
        Get
            Return Me.billingCityField
        End Get
        Set
            Me.billingCityField = value
            Me.RaisePropertyChanged("BillingCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    ''' Nullable Double without a DataType, written as an xs:double value when
    ''' BillingLatitudeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property BillingLatitude() As System.Nullable(Of Double)
        Get
            Return Me.billingLatitudeField
        End Get
        Set
            Me.billingLatitudeField = value
            Me.RaisePropertyChanged("BillingLatitude")
        End Set
    End Property
    
    ''' <summary>
    ''' With this flag True but BillingLatitude set to Nothing, the element is written as xsi:nil;
    ''' with the flag False it is omitted whatever the value.
    ''' </summary>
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
    
    ''' <summary>
    ''' Longitude follows the same rule as latitude: the value only reaches the XML when
    ''' BillingLongitudeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    ''' Plain string properties like this one need no Specified flag because a reference can already
    ''' be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property BillingPostalCode() As String
        Get
            Return Me.billingPostalCodeField
        End Get
        Set
            Me.billingPostalCodeField = value
            Me.RaisePropertyChanged("BillingPostalCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property BillingState() As String
        Get
            Return Me.billingStateField
        End Get
        Set
            Me.billingStateField = value
            Me.RaisePropertyChanged("BillingState")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property BillingStreet() As String
        Get
            Return Me.billingStreetField
        End Get
        Set
            Me.billingStreetField = value
            Me.RaisePropertyChanged("BillingStreet")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Signer object reference, kept separate from CompanySignedId; callers set whichever form the
    ''' request needs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property CompanySigned() As User
        Get
            Return Me.companySignedField
        End Get
        Set
            Me.companySignedField = value
            Me.RaisePropertyChanged("CompanySigned")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar date, so any time of day held in the Date value is
    ''' dropped on serialization and comes back as midnight after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=19)>  _
    Public Property CompanySignedDate() As System.Nullable(Of Date)
        Get
            Return Me.companySignedDateField
        End Get
        Set
            Me.companySignedDateField = value
            Me.RaisePropertyChanged("CompanySignedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether CompanySignedDate is written; it has to be set to True alongside the date
    ''' for the date to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompanySignedDateSpecified() As Boolean
        Get
            Return Me.companySignedDateFieldSpecified
        End Get
        Set
            Me.companySignedDateFieldSpecified = value
            Me.RaisePropertyChanged("CompanySignedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property CompanySignedId() As String
        Get
            Return Me.companySignedIdField
        End Get
        Set
            Me.companySignedIdField = value
            Me.RaisePropertyChanged("CompanySignedId")
        End Set
    End Property
    
    ''' <summary>
    ''' Child record set of contact roles; like the other QueryResult properties it is replaced
    ''' wholesale by assignment, with no merging.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property ContractContactRoles() As QueryResult
        Get
            Return Me.contractContactRolesField
        End Get
        Set
            Me.contractContactRolesField = value
            Me.RaisePropertyChanged("ContractContactRoles")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property ContractNumber() As String
        Get
            Return Me.contractNumberField
        End Get
        Set
            Me.contractNumberField = value
            Me.RaisePropertyChanged("ContractNumber")
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting ContractTerm to 12 without also setting ContractTermSpecified to True
    ''' sends no term element at all; setting both writes the value 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property ContractTerm() As System.Nullable(Of Integer)
        Get
            Return Me.contractTermField
        End Get
        Set
            Me.contractTermField = value
            Me.RaisePropertyChanged("ContractTerm")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer when a ContractTerm element is read, including one marked nil,
    ''' in which case ContractTerm stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContractTermSpecified() As Boolean
        Get
            Return Me.contractTermFieldSpecified
        End Get
        Set
            Me.contractTermFieldSpecified = value
            Me.RaisePropertyChanged("ContractTermSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Creator as a User object, independent of CreatedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Full dateTime, guarded by CreatedDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' Typed as Contact, not User, so assigning a user object here does not compile.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property CustomerSigned() As Contact
        Get
            Return Me.customerSignedField
        End Get
        Set
            Me.customerSignedField = value
            Me.RaisePropertyChanged("CustomerSigned")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:date only when CustomerSignedDateSpecified is True; any time part is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=28)>  _
    Public Property CustomerSignedDate() As System.Nullable(Of Date)
        Get
            Return Me.customerSignedDateField
        End Get
        Set
            Me.customerSignedDateField = value
            Me.RaisePropertyChanged("CustomerSignedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CustomerSignedDateSpecified() As Boolean
        Get
            Return Me.customerSignedDateFieldSpecified
        End Get
        Set
            Me.customerSignedDateFieldSpecified = value
            Me.RaisePropertyChanged("CustomerSignedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property CustomerSignedId() As String
        Get
            Return Me.customerSignedIdField
        End Get
        Set
            Me.customerSignedIdField = value
            Me.RaisePropertyChanged("CustomerSignedId")
        End Set
    End Property
    
    ''' <summary>
    ''' Signer title as free text, stored as given with no length or content check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property CustomerSignedTitle() As String
        Get
            Return Me.customerSignedTitleField
        End Get
        Set
            Me.customerSignedTitleField = value
            Me.RaisePropertyChanged("CustomerSignedTitle")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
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
    ''' xs:date element, so only the date part of EndDate is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=32)>  _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("EndDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Has to be True for EndDate to be sent; it is independent of StartDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateSpecified() As Boolean
        Get
            Return Me.endDateFieldSpecified
        End Get
        Set
            Me.endDateFieldSpecified = value
            Me.RaisePropertyChanged("EndDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    ''' <summary>
    ''' Three-valued on the object (True, False, Nothing), but the XML only contains a value when
    ''' IsDeletedSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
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
    ''' When False the deleted flag is omitted even if IsDeleted holds False, so a False value is
    ''' only sent with this flag set.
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
    ''' xs:date element, unlike LastModifiedDate and LastApprovedDate, which keep the time of day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=38)>  _
    Public Property LastActivityDate() As System.Nullable(Of Date)
        Get
            Return Me.lastActivityDateField
        End Get
        Set
            Me.lastActivityDateField = value
            Me.RaisePropertyChanged("LastActivityDate")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Full dateTime with its own Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property LastApprovedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastApprovedDateField
        End Get
        Set
            Me.lastApprovedDateField = value
            Me.RaisePropertyChanged("LastApprovedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastApprovedDateSpecified() As Boolean
        Get
            Return Me.lastApprovedDateFieldSpecified
        End Get
        Set
            Me.lastApprovedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastApprovedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Modifying user as an object, kept separate from LastModifiedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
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
    ''' Full dateTime, written only when LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    ''' Full dateTime guarded by LastReferencedDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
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
    
    ''' <summary>
    ''' Full dateTime guarded by LastViewedDateSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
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
    ''' Child record sets for notes and for notes with attachments are held in two separate fields;
    ''' setting one leaves the other as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner object, independent of OwnerId; neither setter updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a string exactly as supplied, with no parsing or range check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property OwnerExpirationNotice() As String
        Get
            Return Me.ownerExpirationNoticeField
        End Get
        Set
            Me.ownerExpirationNoticeField = value
            Me.RaisePropertyChanged("OwnerExpirationNotice")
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
    ''' Process instances and process steps are separate child sets with consecutive Order values 51
    ''' and 52.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    ''' <summary>
    ''' Shipping address object, independent of the individual shipping string properties that
    ''' follow it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
    Public Property ShippingAddress() As address
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
            Me.RaisePropertyChanged("ShippingAddress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
    Public Property ShippingCity() As String
        Get
            Return Me.shippingCityField
        End Get
        Set
            Me.shippingCityField = value
            Me.RaisePropertyChanged("ShippingCity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
    Public Property ShippingCountry() As String
        Get
            Return Me.shippingCountryField
        End Get
        Set
            Me.shippingCountryField = value
            Me.RaisePropertyChanged("ShippingCountry")
        End Set
    End Property
    
    ''' <summary>
    ''' Shipping coordinates follow the billing ones: a nullable Double written only when its
    ''' Specified flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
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
    ''' Longitude value, written only when ShippingLongitudeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=57)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=58)>  _
    Public Property ShippingPostalCode() As String
        Get
            Return Me.shippingPostalCodeField
        End Get
        Set
            Me.shippingPostalCodeField = value
            Me.RaisePropertyChanged("ShippingPostalCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=59)>  _
    Public Property ShippingState() As String
        Get
            Return Me.shippingStateField
        End Get
        Set
            Me.shippingStateField = value
            Me.RaisePropertyChanged("ShippingState")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=60)>  _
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
    ''' Free-text terms, stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=61)>  _
    Public Property SpecialTerms() As String
        Get
            Return Me.specialTermsField
        End Get
        Set
            Me.specialTermsField = value
            Me.RaisePropertyChanged("SpecialTerms")
        End Set
    End Property
    
    ''' <summary>
    ''' xs:date element; pair with StartDateSpecified for the value to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=62)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("StartDate")
        End Set
    End Property
    
    ''' <summary>
    ''' When False the StartDate element is left out; after reading, True means the element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateSpecified() As Boolean
        Get
            Return Me.startDateFieldSpecified
        End Get
        Set
            Me.startDateFieldSpecified = value
            Me.RaisePropertyChanged("StartDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Status and StatusCode are two separate strings; setting one does not derive or update the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=63)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=64)>  _
    Public Property StatusCode() As String
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("StatusCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Full dateTime; it is only written when SystemModstampSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=65)>  _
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
    ''' Child record set of tasks; Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=66)>  _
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
    ''' Highest Order value in the class, 67; a new serialized property has to take its own number
    ''' in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=67)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            ' Same notification pattern as every other setter: store first, then raise with the
            ' property name.
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class
